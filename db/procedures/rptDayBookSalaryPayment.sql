DELIMITER $$
CREATE PROCEDURE rptDayBookSalaryPayment(IN pdate DATE)
BEGIN
  SELECT CAST(SUM(sp.salaryamountpaid) AS CHAR) amount, sp.chequenumber, sp.datepaid, sp.paymentmode
  FROM payrollsalarypayments sp WHERE sp.datepaid = pdate GROUP BY sp.chequenumber, sp.datepaid, sp.paymentmode;
END$$
DELIMITER ;
