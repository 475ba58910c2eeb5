DELIMITER //
CREATE PROCEDURE EditFixedAsset(IN PassetID INT, IN pserialNo VARCHAR(100), IN Pdescription VARCHAR(255), IN pdateAcquired DATETIME, IN PoriginalValue DECIMAL(16,2),
  IN pusefulLife INT, IN psalvageValue DECIMAL(16,2), IN pwarrantyDate DATETIME, IN pdepartmentID INT, IN pbranchID INT, IN pallottedToID INT,
  IN passetCode VARCHAR(50), IN pregistrationNo VARCHAR(100), IN pnotes VARCHAR(500), IN passetTypeID INT, IN pvendorID INT, IN pSaleAccountID INT,
  IN pcostAccountID INT, IN pcostAccountItemID INT, IN pexpenseAccountID INT, IN paccumDepaccountID INT, IN paccumDepaccountItemID INT, IN pUserID INT,
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pDepreciationPercent DECIMAL(8,4), IN pBankID INT, IN pChequeNo VARCHAR(50), IN pCurrencyId INT,
  IN pExchangeRate DECIMAL(16,6), IN pDiscarded TINYINT(1))
BEGIN
  UPDATE fixedassets SET SerialNo = IFNULL(pserialNo, ''), Description = IFNULL(Pdescription, ''), DateAcquired = DATE(pdateAcquired),
    OriginalValue = IFNULL(PoriginalValue, 0), UsefulLife = IFNULL(pusefulLife, 0), SalvageValue = IFNULL(psalvageValue, 0), deptID = IFNULL(pdepartmentID, 0),
    LocationID = IFNULL(pbranchID, 0), AllottedToID = IFNULL(pallottedToID, 0), AssetCode = IFNULL(passetCode, ''), RegistrationNo = IFNULL(pregistrationNo, ''),
    Notes = IFNULL(pnotes, ''), assetTypeID = IFNULL(passetTypeID, 0), VendorID = IFNULL(pvendorID, 0), SaleAccountID = IFNULL(pSaleAccountID, 0),
    CostAccountID = IFNULL(pcostAccountID, 0), CostAccountItemID = IFNULL(pcostAccountItemID, 0), ExpenseAccountID = IFNULL(pexpenseAccountID, 0),
    DeprAccountID = IFNULL(paccumDepaccountID, 0), DeprAccountItemID = IFNULL(paccumDepaccountItemID, 0), UserID = IFNULL(pUserID, 0),
    CrAccountID = IF(IFNULL(pCrAccountID, 0) = 0, CrAccountID, pCrAccountID), CrAccountItemID = IF(IFNULL(pCrAccountID, 0) = 0, CrAccountItemID, pCrAccountItemID), DepreciationPercent = IFNULL(pDepreciationPercent, 0),
    BankID = IF(IFNULL(pCrAccountID, 0) = 0, BankID, IFNULL(pBankID, 0)), ChequeNo = IF(IFNULL(pCrAccountID, 0) = 0, ChequeNo, IFNULL(pChequeNo, '')), CurrencyId = IFNULL(pCurrencyId, 0),
    Discarded = IFNULL(pDiscarded, 0)
  WHERE assetID = PassetID;
  -- The screen sends no paying account when editing (0): the one the asset was bought from stays. The purchase's entry
  -- (FA-<id>) is taken back and posted again with the new values (rule in postTransaction).
  CALL unpostTransactions(CONCAT('FA-', PassetID));
  CALL postTransaction(CONCAT('FA-', PassetID), IFNULL(PoriginalValue, 0), IFNULL(pdateAcquired, NOW()), CONCAT('FIXED ASSET ', IFNULL(Pdescription, '')),
    pcostAccountID, pcostAccountItemID, 0, (SELECT CrAccountID FROM fixedassets WHERE assetID = PassetID), (SELECT CrAccountItemID FROM fixedassets WHERE assetID = PassetID),
    (SELECT BankID FROM fixedassets WHERE assetID = PassetID), pCurrencyId, pUserID, (SELECT ChequeNo FROM fixedassets WHERE assetID = PassetID));
END //
DELIMITER ;
