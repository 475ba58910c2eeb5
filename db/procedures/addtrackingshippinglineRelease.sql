DELIMITER //
CREATE PROCEDURE addtrackingshippinglineRelease(IN pitemid INT, IN pShipReleaseDate DATETIME, IN pDemurrageCurrencyID INT, IN pDemurrage TINYINT(1), IN pDORelease TINYINT(1),
  IN pShippinglineRemarks VARCHAR(500), IN pShippingLineCurrencyID INT, IN pShippinglineCharges DECIMAL(16,2), IN pShippinglineChargesPaid TINYINT(1), IN pDemurrageAmount DECIMAL(16,2),
  IN pShippinglineStatus VARCHAR(100), IN pEmpID INT, IN pDemurragePaid TINYINT(1), IN pDateUpdated DATETIME, IN pUserID INT)
BEGIN
  INSERT INTO trackingshippingline (norrarixid, ShippinglineReleaseDate, DemurrageCurrencyID, Demurrage, DORelease, ShippinglineRemarks, ShippingLineCurrencyID, ShippingLineCharges,
    ShippinglineChargesPaid, DemurrageAmount, ShippingLineStatus, EmployeeID, DemurragePaid, LineDateUpdated, UserID)
  VALUES (pitemid, pShipReleaseDate, IFNULL(pDemurrageCurrencyID, 0), IFNULL(pDemurrage, 0), IFNULL(pDORelease, 0), IFNULL(pShippinglineRemarks, ''), IFNULL(pShippingLineCurrencyID, 0),
    IFNULL(pShippinglineCharges, 0), IFNULL(pShippinglineChargesPaid, 0), IFNULL(pDemurrageAmount, 0), IFNULL(pShippinglineStatus, ''), IFNULL(pEmpID, 0), IFNULL(pDemurragePaid, 0),
    IFNULL(pDateUpdated, NOW()), pUserID);
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pitemid, 'SHIPPING LINE', IF(IFNULL(pDORelease, 0) = 1, 'DO RELEASED', IFNULL(pShippinglineStatus, '')), IFNULL(pShippinglineRemarks, ''), pUserID);
END //
DELIMITER ;
