DELIMITER $$
CREATE PROCEDURE PayrollrptSelectCurrency()
BEGIN
  CALL selectLocalCurrency();
END$$
DELIMITER ;
