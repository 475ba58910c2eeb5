DELIMITER $$
CREATE PROCEDURE rptDayBookEmployeeLoan(IN pdate DATE)
BEGIN
  SELECT CAST(l.employeeid AS CHAR) employeeid, CONCAT_WS(' ', e.employeename, NULLIF(e.employeelastname, '')) employeename, l.loanamount, l.loandate, CAST(l.loanid AS CHAR) loanid, l.paymode
  FROM payroll_loans l INNER JOIN employees e ON e.employeeid = l.employeeid WHERE l.loandate = pdate ORDER BY l.loanid;
END$$
DELIMITER ;
