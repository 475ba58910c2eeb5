DELIMITER //
-- BL Billing Status, second stage: the BL whose file accounts received is billed (bill number, amount and its parts); its
-- release record is marked billed.
CREATE PROCEDURE edittrackingBLBillFilesReceivedInvoiced(IN pOceanhseid INT, IN pBillAmount DECIMAL(16,2), IN pBillNumber VARCHAR(50), IN pBillCurrencyID INT,
  IN pBillStatus VARCHAR(100), IN pBilled TINYINT(1), IN pAccountsRemarks VARCHAR(255), IN pUserID INT, IN pBillDate DATETIME, IN ptotaltax DECIMAL(16,2),
  IN pBillLevy DECIMAL(16,2), IN pServiceCharge DECIMAL(16,2), IN pOtherCharges DECIMAL(16,2), IN ptaxTableID INT)
BEGIN
  INSERT INTO trackingblbill (norrarixid, AccountsFileReceived, Billed, BillDate, BillNumber, BillAmount, BillCurrencyID, BillStatus, BilledRemarks, Tax, BillLevy,
    ServiceCharge, OtherCharges, TaxTableID, UserID)
  VALUES (pOceanhseid, 1, IFNULL(pBilled, 0), pBillDate, IFNULL(pBillNumber, ''), IFNULL(pBillAmount, 0), IFNULL(pBillCurrencyID, 0), IFNULL(pBillStatus, ''),
    IFNULL(pAccountsRemarks, ''), IFNULL(ptotaltax, 0), IFNULL(pBillLevy, 0), IFNULL(pServiceCharge, 0), IFNULL(pOtherCharges, 0), IFNULL(ptaxTableID, 0), pUserID)
  ON DUPLICATE KEY UPDATE Billed = IFNULL(pBilled, 0), BillDate = pBillDate, BillNumber = IFNULL(pBillNumber, ''), BillAmount = IFNULL(pBillAmount, 0),
    BillCurrencyID = IFNULL(pBillCurrencyID, 0), BillStatus = IFNULL(pBillStatus, ''), BilledRemarks = IFNULL(pAccountsRemarks, ''), Tax = IFNULL(ptotaltax, 0),
    BillLevy = IFNULL(pBillLevy, 0), ServiceCharge = IFNULL(pServiceCharge, 0), OtherCharges = IFNULL(pOtherCharges, 0), TaxTableID = IFNULL(ptaxTableID, 0),
    UserID = pUserID, BillDateUpdated = NOW();
  UPDATE trackingrelease SET Billed = IFNULL(pBilled, 0) WHERE norrarixid = pOceanhseid;
END //
DELIMITER ;
