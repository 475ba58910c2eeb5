DELIMITER //
CREATE PROCEDURE edittrackingshippinglineReleaseDem(IN pitemid INT, IN pShipReleaseDate DATETIME, IN pDemurrageCurrencyID INT, IN pDemurrage TINYINT(1), IN pDORelease TINYINT(1),
  IN pShippinglineRemarks VARCHAR(500), IN pShippingLineCurrencyID INT, IN pShippinglineCharges DECIMAL(16,2), IN pShippinglineChargesPaid TINYINT(1), IN pDemurrageAmount DECIMAL(16,2),
  IN pShippinglineStatus VARCHAR(100), IN pEmpID INT, IN pDemurragePaidByClient DECIMAL(16,2), IN pDemurragePaidByCompany DECIMAL(16,2), IN pDemurrageDatePaid DATETIME,
  IN pDateUpdated DATETIME, IN pUserID INT)
BEGIN
  -- The screen only updates: the first update of a house makes its record.
  INSERT IGNORE INTO trackingshippingline (norrarixid) VALUES (pitemid);
  UPDATE trackingshippingline SET ShippinglineReleaseDate = pShipReleaseDate, DemurrageCurrencyID = IFNULL(pDemurrageCurrencyID, 0), Demurrage = IFNULL(pDemurrage, 0),
    DORelease = IFNULL(pDORelease, 0), ShippinglineRemarks = IFNULL(pShippinglineRemarks, ''), ShippingLineCurrencyID = IFNULL(pShippingLineCurrencyID, 0),
    ShippingLineCharges = IFNULL(pShippinglineCharges, 0), ShippinglineChargesPaid = IFNULL(pShippinglineChargesPaid, 0), DemurrageAmount = IFNULL(pDemurrageAmount, 0),
    ShippingLineStatus = IFNULL(pShippinglineStatus, ''), EmployeeID = IFNULL(pEmpID, 0), DemurragePaidByConsignee = IFNULL(pDemurragePaidByClient, 0),
    DemurragePaidByCompany = IFNULL(pDemurragePaidByCompany, 0), DemurrageDatePaid = IF(pDemurrageDatePaid > '2001-01-01', pDemurrageDatePaid, NULL),
    DemurragePaid = IF(pDemurrageDatePaid > '2001-01-01', 1, DemurragePaid), LineDateUpdated = IFNULL(pDateUpdated, NOW()), UserID = pUserID
  WHERE norrarixid = pitemid;
END //
DELIMITER ;
