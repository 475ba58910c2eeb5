DELIMITER //
-- The income statement's company expenses paid in the period (expenses and cheque payments, expensestransactions).
CREATE PROCEDURE rptIncomestatementCompanyExp(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(SUM(expenseamount), 0) amount FROM expensestransactions WHERE DATE(expensedate) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
