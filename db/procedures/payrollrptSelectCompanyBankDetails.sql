DELIMITER $$
CREATE PROCEDURE payrollrptSelectCompanyBankDetails(IN pBankID INT)
BEGIN
  SELECT bankname, BankCountry, BusinessName, Branch, AccountNo accountNo FROM banks WHERE bankid = pBankID;
END$$
DELIMITER ;
