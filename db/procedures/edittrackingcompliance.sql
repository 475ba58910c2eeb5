DELIMITER //
CREATE PROCEDURE edittrackingcompliance(IN pitemid INT, IN pcomplianceofficer VARCHAR(150), IN pcompliancedate DATETIME, IN pexaminationofficer VARCHAR(150), IN pdeliveryallowed INT, IN pscan INT, IN pnodeliveryreason VARCHAR(255), IN pBOEStatus VARCHAR(50), IN pDeliveryOrderRequested TINYINT(1), IN pDateDeliveryOrderRequested DATETIME, IN pDOIssued TINYINT(1), IN pDateDOIssued DATETIME, IN pLowRisk TINYINT(1), IN pDateUpdated DATETIME, IN pEmployeeID INT, IN pUserID INT)
BEGIN
  -- The screen only updates: the first update of a house makes its record.
  INSERT IGNORE INTO trackingcompliance (norrarixid) VALUES (pitemid);
  UPDATE trackingcompliance SET complianceofficer = pcomplianceofficer, compliancedate = pcompliancedate,
    examinationofficer = pexaminationofficer, deliveryallowed = pdeliveryallowed, scan = pscan, nodeliveryreason = pnodeliveryreason,
    BOEStatus = pBOEStatus, DeliveryOrderRequested = pDeliveryOrderRequested, DateDeliveryOrderRequested = pDateDeliveryOrderRequested,
    DOIssued = pDOIssued, DateDOIssued = pDateDOIssued, LowRisk = pLowRisk, DateUpdated = pDateUpdated, EmployeeID = pEmployeeID, UserID = pUserID
  WHERE norrarixid = pitemid;
END //
DELIMITER ;
