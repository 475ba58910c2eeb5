DELIMITER $$
-- The company's details from the Company Details screen: its one companydetails row (seeded), made again by a save
-- after the screen's Delete. A save without a new logo (pLogo NULL) keeps the stored one.
CREATE PROCEDURE editcompany(IN pcompanyId INT, IN pname VARCHAR(200), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pcountry VARCHAR(100),
  IN pphone VARCHAR(50), IN pfax VARCHAR(50), IN pemail VARCHAR(150), IN pBankAccount VARCHAR(100), IN pBankName VARCHAR(100), IN pssno VARCHAR(50),
  IN pTaxNo VARCHAR(50), IN pIRSFileNumber VARCHAR(50), IN pSSFileNumber VARCHAR(50), IN pLogo LONGBLOB, IN pVATReg VARCHAR(50), IN pTier2No VARCHAR(50),
  IN pGPSCode VARCHAR(50))
BEGIN
  INSERT INTO companydetails (companyId, companyname, companyaddress, companycity, companycountry, companyphone, companyfax, companyemail, BankAccount,
    BankName, ssno, taxNo, TaxFileNo, SSFileNo, logo, VATReg, Tier2No, GPSCode)
  VALUES (pcompanyId, IFNULL(pname, ''), IFNULL(paddress, ''), IFNULL(pcity, ''), IFNULL(pcountry, ''), IFNULL(pphone, ''), IFNULL(pfax, ''),
    IFNULL(pemail, ''), IFNULL(pBankAccount, ''), IFNULL(pBankName, ''), IFNULL(pssno, ''), IFNULL(pTaxNo, ''), IFNULL(pIRSFileNumber, ''),
    IFNULL(pSSFileNumber, ''), IFNULL(pLogo, ''), IFNULL(pVATReg, ''), IFNULL(pTier2No, ''), IFNULL(pGPSCode, ''))
  ON DUPLICATE KEY UPDATE companyname = VALUES(companyname), companyaddress = VALUES(companyaddress), companycity = VALUES(companycity),
    companycountry = VALUES(companycountry), companyphone = VALUES(companyphone), companyfax = VALUES(companyfax), companyemail = VALUES(companyemail),
    BankAccount = VALUES(BankAccount), BankName = VALUES(BankName), ssno = VALUES(ssno), taxNo = VALUES(taxNo), TaxFileNo = VALUES(TaxFileNo),
    SSFileNo = VALUES(SSFileNo), logo = IFNULL(pLogo, logo), VATReg = VALUES(VATReg), Tier2No = VALUES(Tier2No), GPSCode = VALUES(GPSCode);
END$$
DELIMITER ;
