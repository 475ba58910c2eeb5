DELIMITER //
-- BL Billing Status, third stage: the bill of a billed BL is dispatched to the client.
CREATE PROCEDURE edittrackingBLBillBilled(IN pOceanhseid INT, IN pBillStatus VARCHAR(100), IN pAccountsRemarks VARCHAR(255), IN pDispatched TINYINT(1),
  IN pDateDispatched DATETIME, IN pUserID INT)
BEGIN
  UPDATE trackingblbill SET BillStatus = IFNULL(pBillStatus, ''), DispatchedRemarks = IFNULL(pAccountsRemarks, ''), Dispatched = IFNULL(pDispatched, 0),
    DateDispatched = pDateDispatched, UserID = pUserID, BillDateUpdated = NOW()
  WHERE norrarixid = pOceanhseid;
END //
DELIMITER ;
