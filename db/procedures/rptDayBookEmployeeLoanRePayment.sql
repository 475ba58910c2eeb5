DELIMITER $$
CREATE PROCEDURE rptDayBookEmployeeLoanRePayment(IN pdate DATE)
BEGIN
  SELECT p.amountpaid, p.datepaid, CAST(p.employeeid AS CHAR) employeeid, CONCAT_WS(' ', e.employeename, NULLIF(e.employeelastname, '')) employeename, CAST(p.loanpaymentid AS CHAR) loanpayid, p.paymentmode
  FROM payroll_loanpayments p INNER JOIN employees e ON e.employeeid = p.employeeid WHERE p.datepaid = pdate ORDER BY p.loanpaymentid;
END$$
DELIMITER ;
