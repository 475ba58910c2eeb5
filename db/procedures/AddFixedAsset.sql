DELIMITER //
CREATE PROCEDURE AddFixedAsset(IN pserialNo VARCHAR(100), IN Pdescription VARCHAR(255), IN pdateAcquired DATETIME, IN PoriginalValue DECIMAL(16,2), IN pusefulLife INT,
  IN psalvageValue DECIMAL(16,2), IN pwarrantyDate DATETIME, IN pdeptID INT, IN pbranchID INT, IN pallottedToID INT, IN passetCode VARCHAR(50),
  IN pregistrationNo VARCHAR(100), IN pnotes VARCHAR(500), IN passetTypeID INT, IN pvendorID INT, IN pSaleAccountID INT, IN pcostAccountID INT,
  IN pcostAccountItemID INT, IN pexpenseAccountID INT, IN paccumDepaccountID INT, IN paccumDepaccountItemID INT, IN pUserID INT, IN pCrAccountID INT,
  IN pCrAccountItemID INT, IN pDepreciationPercent DECIMAL(8,4), IN pBankID INT, IN pChequeNo VARCHAR(50), IN pChargeID INT, IN pCurrencyID INT,
  IN pExchangeRate DECIMAL(16,6))
BEGIN
  DECLARE newID INT;
  INSERT INTO fixedassets (SerialNo, Description, DateAcquired, OriginalValue, UsefulLife, SalvageValue, deptID, LocationID, AllottedToID, AssetCode, RegistrationNo,
    Notes, assetTypeID, VendorID, SaleAccountID, CostAccountID, CostAccountItemID, ExpenseAccountID, DeprAccountID, DeprAccountItemID, UserID, CrAccountID,
    CrAccountItemID, DepreciationPercent, netBookValue, BankID, ChequeNo, ChargeID, CurrencyId)
  VALUES (IFNULL(pserialNo, ''), IFNULL(Pdescription, ''), DATE(pdateAcquired), IFNULL(PoriginalValue, 0), IFNULL(pusefulLife, 0), IFNULL(psalvageValue, 0),
    IFNULL(pdeptID, 0), IFNULL(pbranchID, 0), IFNULL(pallottedToID, 0), IFNULL(passetCode, ''), IFNULL(pregistrationNo, ''), IFNULL(pnotes, ''),
    IFNULL(passetTypeID, 0), IFNULL(pvendorID, 0), IFNULL(pSaleAccountID, 0), IFNULL(pcostAccountID, 0), IFNULL(pcostAccountItemID, 0),
    IFNULL(pexpenseAccountID, 0), IFNULL(paccumDepaccountID, 0), IFNULL(paccumDepaccountItemID, 0), IFNULL(pUserID, 0), IFNULL(pCrAccountID, 0),
    IFNULL(pCrAccountItemID, 0), IFNULL(pDepreciationPercent, 0), IFNULL(PoriginalValue, 0), IFNULL(pBankID, 0), IFNULL(pChequeNo, ''), IFNULL(pChargeID, 0),
    IFNULL(pCurrencyID, 0));
  SET newID = LAST_INSERT_ID();
  -- The purchase reaches the books as FA-<id> (rule in postTransaction): the asset's cost item debited, the paying item
  -- (and its bank) credited.
  CALL postTransaction(CONCAT('FA-', newID), IFNULL(PoriginalValue, 0), IFNULL(pdateAcquired, NOW()), CONCAT('FIXED ASSET ', IFNULL(Pdescription, '')),
    pcostAccountID, pcostAccountItemID, 0, pCrAccountID, pCrAccountItemID, IFNULL(pBankID, 0), pCurrencyID, pUserID, pChequeNo);
  SELECT newID AssetID;
END //
DELIMITER ;
