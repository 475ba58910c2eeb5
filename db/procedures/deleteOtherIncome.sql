DELIMITER //
-- Takes an other income entry off the list and out of the books (rule in addotherincome).
CREATE PROCEDURE deleteOtherIncome(IN potherincomeid INT, IN ptransid DECIMAL(16,0))
BEGIN
  DELETE FROM otherincome WHERE incomeid = potherincomeid;
  CALL unpostTransactions(CONCAT('OINC-', potherincomeid));
END //
DELIMITER ;
