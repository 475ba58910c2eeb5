DELIMITER $$
-- A bank that employees are paid through, listed from payrollempbanks.
CREATE PROCEDURE addempbank(IN pempbankname VARCHAR(150), IN pBankCode INT)
BEGIN
  INSERT INTO payrollempbanks (empbankname, BankCode) VALUES (pempbankname, IFNULL(pBankCode, 0));
END$$
DELIMITER ;
