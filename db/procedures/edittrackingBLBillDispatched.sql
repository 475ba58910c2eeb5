DELIMITER //
-- BL Billing Status, fourth stage: the dispatched bill is delivered to the client, who received it and by whom.
CREATE PROCEDURE edittrackingBLBillDispatched(IN pOceanhseid INT, IN pBillStatus VARCHAR(100), IN pAccountsRemarks VARCHAR(255), IN pBillDelivered TINYINT(1),
  IN pDateBillDelivered DATETIME, IN pBillReceivedBy VARCHAR(150), IN pUserID INT, IN pDeliveredByID INT)
BEGIN
  UPDATE trackingblbill SET BillStatus = IFNULL(pBillStatus, ''), DeliveredRemarks = IFNULL(pAccountsRemarks, ''), BillDelivered = IFNULL(pBillDelivered, 0),
    DateBillDelivered = pDateBillDelivered, BillReceivedBy = IFNULL(pBillReceivedBy, ''), DeliveredByID = IFNULL(pDeliveredByID, 0), UserID = pUserID,
    BillDateUpdated = NOW()
  WHERE norrarixid = pOceanhseid;
END //
DELIMITER ;
