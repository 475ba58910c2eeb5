DELIMITER //
CREATE PROCEDURE addbank(IN pname VARCHAR(150), IN paccounttype VARCHAR(50), IN paccountNo VARCHAR(50), IN pAccID INT, IN pAccItemID INT, IN pCurrencyID INT, IN pBranch VARCHAR(100), IN pSwiftCode VARCHAR(50), IN pShowOnInvoice TINYINT(1), IN pBusinessName VARCHAR(150), IN pBankCountry VARCHAR(100))
BEGIN
  INSERT INTO banks (bankname, accounttype, AccountNo, AccountID, AccountItemID, CurrencyID, Branch, SwiftCode, ShowOnInvoice, BusinessName, BankCountry)
  VALUES (pname, IFNULL(paccounttype, ''), paccountNo, pAccID, pAccItemID, pCurrencyID, IFNULL(pBranch, ''), IFNULL(pSwiftCode, ''), pShowOnInvoice, IFNULL(pBusinessName, ''), IFNULL(pBankCountry, ''));
END //
DELIMITER ;
