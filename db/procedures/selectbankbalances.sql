DELIMITER //
CREATE PROCEDURE selectbankbalances()
BEGIN
  SELECT bankID, bankName, accounttype, AccountBalance accountBalance, AccountNo FROM banks ORDER BY bankname;
END //
DELIMITER ;
