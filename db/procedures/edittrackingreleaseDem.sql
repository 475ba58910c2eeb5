DELIMITER //
CREATE PROCEDURE edittrackingreleaseDem(IN pitemid INT, IN pdelivered TINYINT(1), IN pdatereleased DATETIME, IN pdatedelivered DATETIME, IN pPreventive TINYINT(1), IN pPreventiveDate DATETIME,
  IN pPreventiveRemarks VARCHAR(255), IN pGatedOut TINYINT(1), IN pGatedoutdate DATETIME, IN pCompanyDelivery TINYINT(1), IN pReadyForBilling TINYINT(1), IN pBilled TINYINT(1),
  IN pEmpID INT, IN pReceivedBy VARCHAR(150), IN pWaybill VARCHAR(100), IN pDeliveryRemarks VARCHAR(255), IN pWarehouse TINYINT(1), IN pUserID INT, IN pGatedOutRemarks VARCHAR(255),
  IN pDateUpdated DATETIME, IN pPlaceOfDelivery VARCHAR(150), IN pDemurragePaidByClient DECIMAL(16,2), IN pDemurragePaidByCompany DECIMAL(16,2), IN pDemurrageDatePaid DATETIME,
  IN pDemurrageAmount DECIMAL(16,2), IN pDateClosed DATETIME)
BEGIN
  -- The screen only updates: the first update of a house makes its record.
  INSERT IGNORE INTO trackingrelease (norrarixid) VALUES (pitemid);
  UPDATE trackingrelease SET delivered = IFNULL(pdelivered, 0), releasedate = pdatereleased, datedelivered = pdatedelivered, Preventive = IFNULL(pPreventive, 0),
    PreventiveDate = pPreventiveDate, PreventiveRemarks = IFNULL(pPreventiveRemarks, ''), GatedOut = IFNULL(pGatedOut, 0), Gatedoutdate = pGatedoutdate,
    CompanyDelivery = IFNULL(pCompanyDelivery, 0), ReadyForBilling = IFNULL(pReadyForBilling, 0), Billed = IFNULL(pBilled, 0), EmployeeID = IFNULL(pEmpID, 0),
    ReceivedBy = IFNULL(pReceivedBy, ''), Waybill = IFNULL(pWaybill, ''), DeliveryRemarks = IFNULL(pDeliveryRemarks, ''), Warehouse = IFNULL(pWarehouse, 0), UserID = pUserID,
    GatedOutRemarks = IFNULL(pGatedOutRemarks, ''), DateUpdated = IFNULL(pDateUpdated, NOW()), PlaceOfDelivery = IFNULL(pPlaceOfDelivery, ''),
    DemurragePaidByConsignee = IFNULL(pDemurragePaidByClient, 0), DemurragePaidByCompany = IFNULL(pDemurragePaidByCompany, 0),
    DemurageDatePaid = IF(pDemurrageDatePaid > '2001-01-01', pDemurrageDatePaid, NULL), DemurrageAmount = IFNULL(pDemurrageAmount, 0),
    DateClosed = IF(pDateClosed > '2001-01-01', pDateClosed, NULL)
  WHERE norrarixid = pitemid;
END //
DELIMITER ;
