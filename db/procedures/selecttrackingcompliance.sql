DELIMITER //
CREATE PROCEDURE selecttrackingcompliance(IN pitemid INT)
BEGIN
  SELECT norrarixid, complianceofficer, IFNULL(compliancedate, '2001-01-01') compliancedate, examinationofficer, deliveryallowed, scan,
    nodeliveryreason, BOEStatus, DeliveryOrderRequested, IFNULL(DateDeliveryOrderRequested, '2001-01-01') DateDeliveryOrderRequested,
    DOIssued, IFNULL(DateDOIssued, '2001-01-01') DateDOIssued, LowRisk, IFNULL(DateUpdated, '2001-01-01') DateUpdated
  FROM trackingcompliance WHERE norrarixid = pitemid;
END //
DELIMITER ;
