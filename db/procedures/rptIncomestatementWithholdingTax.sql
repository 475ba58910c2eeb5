DELIMITER //
-- The withholding tax clients kept back on the payments received in the period.
CREATE PROCEDURE rptIncomestatementWithholdingTax(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(SUM(WithholdingTax), 0) amount FROM clientpayments WHERE DATE(DatePaid) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
