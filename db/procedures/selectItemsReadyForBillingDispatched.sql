DELIMITER //
-- BL Billing Status, fourth list: the BLs whose bill was dispatched, not yet delivered to the client.
CREATE PROCEDURE selectItemsReadyForBillingDispatched()
BEGIN
  SELECT v.* FROM vwpackagemonitoring v INNER JOIN trackingblbill t ON t.norrarixid = v.norrarixid
  WHERE t.Dispatched = 1 AND t.BillDelivered = 0
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
