DELIMITER //
-- BL Billing Status, first stage: accounts receive (or not) the file of a BL operations closed.
CREATE PROCEDURE edittrackingBLBill(IN pOceanhseid INT, IN pBillStatus VARCHAR(100), IN pAccountsDateFileReceived DATETIME, IN pAccountsFileReceived TINYINT(1),
  IN pAccountsRemarks VARCHAR(255), IN pUserID INT)
BEGIN
  INSERT INTO trackingblbill (norrarixid, BillStatus, AccountsFileReceived, AccountsDateFileReceived, ReceivedRemarks, UserID)
  VALUES (pOceanhseid, IFNULL(pBillStatus, ''), IFNULL(pAccountsFileReceived, 0), pAccountsDateFileReceived, IFNULL(pAccountsRemarks, ''), pUserID)
  ON DUPLICATE KEY UPDATE BillStatus = IFNULL(pBillStatus, ''), AccountsFileReceived = IFNULL(pAccountsFileReceived, 0),
    AccountsDateFileReceived = pAccountsDateFileReceived, ReceivedRemarks = IFNULL(pAccountsRemarks, ''), UserID = pUserID, BillDateUpdated = NOW();
END //
DELIMITER ;
