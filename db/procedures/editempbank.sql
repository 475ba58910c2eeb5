DELIMITER $$
CREATE PROCEDURE editempbank(IN pempbankid INT, IN pempbankname VARCHAR(150), IN pBankCode INT)
BEGIN
  UPDATE payrollempbanks SET empbankname = pempbankname, BankCode = IFNULL(pBankCode, 0) WHERE empbankid = pempbankid;
END$$
DELIMITER ;
