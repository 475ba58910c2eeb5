DELIMITER //
CREATE PROCEDURE addtrackingcompliance(IN pitemid INT, IN pcomplianceofficer VARCHAR(150), IN pcompliancedate DATETIME, IN pexaminationofficer VARCHAR(150), IN pdeliveryallowed INT, IN pscan INT, IN pnodeliveryreason VARCHAR(255), IN pBOEStatus VARCHAR(50), IN pDeliveryOrderRequested TINYINT(1), IN pDateDeliveryOrderRequested DATETIME, IN pDOIssued TINYINT(1), IN pDateDOIssued DATETIME, IN pLowRisk TINYINT(1), IN pDateUpdated DATETIME, IN pEmployeeID INT, IN pUserID INT)
BEGIN
  INSERT INTO trackingcompliance (norrarixid, complianceofficer, compliancedate, examinationofficer, deliveryallowed, scan, nodeliveryreason,
    BOEStatus, DeliveryOrderRequested, DateDeliveryOrderRequested, DOIssued, DateDOIssued, LowRisk, DateUpdated, EmployeeID, UserID)
  VALUES (pitemid, pcomplianceofficer, pcompliancedate, pexaminationofficer, pdeliveryallowed, pscan, pnodeliveryreason,
    pBOEStatus, pDeliveryOrderRequested, pDateDeliveryOrderRequested, pDOIssued, pDateDOIssued, pLowRisk, pDateUpdated, pEmployeeID, pUserID);
END //
DELIMITER ;
