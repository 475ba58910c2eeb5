-- The consolidation tracking statuses offered by the conso shipment report (trackingconsolidation.SelectConsoTrackingStatus);
-- each status saved on Track Conso Shipment's free hand and pick-up pages joins the list (AddConsoTrackingStatus).
CREATE TABLE trackingConsoStatus (
  trackingStatus VARCHAR(100) NOT NULL PRIMARY KEY
);
