DELIMITER //
CREATE PROCEDURE editbank(IN pbankid INT, IN pname VARCHAR(150), IN paccounttype VARCHAR(50), IN paccountNo VARCHAR(50), IN pAccID INT, IN pAccItemID INT, IN pCurrencyID INT, IN pBranch VARCHAR(100), IN pSwiftCode VARCHAR(50), IN pShowOnInvoice TINYINT(1), IN pBusinessName VARCHAR(150), IN pBankCountry VARCHAR(100))
BEGIN
  UPDATE banks SET bankname = pname, accounttype = IFNULL(paccounttype, ''), AccountNo = paccountNo, AccountID = pAccID, AccountItemID = pAccItemID,
    CurrencyID = pCurrencyID, Branch = IFNULL(pBranch, ''), SwiftCode = IFNULL(pSwiftCode, ''), ShowOnInvoice = pShowOnInvoice,
    BusinessName = IFNULL(pBusinessName, ''), BankCountry = IFNULL(pBankCountry, '')
  WHERE bankid = pbankid;
END //
DELIMITER ;
