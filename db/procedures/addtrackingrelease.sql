DELIMITER //
CREATE PROCEDURE addtrackingrelease(IN pitemid INT, IN pdelivered TINYINT(1), IN pdatereleased DATETIME, IN pdatedelivered DATETIME, IN pPreventive TINYINT(1), IN pPreventiveDate DATETIME,
  IN pPreventiveRemarks VARCHAR(255), IN pGatedOut TINYINT(1), IN pGatedoutdate DATETIME, IN pCompanyDelivery TINYINT(1), IN pReadyForBilling TINYINT(1), IN pBilled TINYINT(1),
  IN pReceivedBy VARCHAR(150), IN pWaybill VARCHAR(100), IN pDeliveryRemarks VARCHAR(255), IN pWarehouse TINYINT(1), IN pUserID INT, IN pDateUpdated DATETIME,
  IN pGatedOutRemarks VARCHAR(255), IN pPlaceOfDelivery VARCHAR(150))
BEGIN
  INSERT INTO trackingrelease (norrarixid, delivered, releasedate, datedelivered, Preventive, PreventiveDate, PreventiveRemarks, GatedOut, Gatedoutdate, CompanyDelivery,
    ReadyForBilling, Billed, ReceivedBy, Waybill, DeliveryRemarks, Warehouse, UserID, DateUpdated, GatedOutRemarks, PlaceOfDelivery)
  VALUES (pitemid, IFNULL(pdelivered, 0), pdatereleased, pdatedelivered, IFNULL(pPreventive, 0), pPreventiveDate, IFNULL(pPreventiveRemarks, ''), IFNULL(pGatedOut, 0), pGatedoutdate,
    IFNULL(pCompanyDelivery, 0), IFNULL(pReadyForBilling, 0), IFNULL(pBilled, 0), IFNULL(pReceivedBy, ''), IFNULL(pWaybill, ''), IFNULL(pDeliveryRemarks, ''), IFNULL(pWarehouse, 0),
    pUserID, IFNULL(pDateUpdated, NOW()), IFNULL(pGatedOutRemarks, ''), IFNULL(pPlaceOfDelivery, ''));
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pitemid, 'DELIVERY', IF(IFNULL(pdelivered, 0) = 1, 'DELIVERED', 'RELEASED'), IFNULL(pDeliveryRemarks, ''), pUserID);
END //
DELIMITER ;
