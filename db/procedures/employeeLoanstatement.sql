DELIMITER $$
CREATE PROCEDURE employeeLoanstatement(IN pdatefrom DATE, IN pdateto DATE, IN pemployeeid INT)
BEGIN
  SELECT CAST(e.employeeid AS CHAR) employeeid, CONCAT_WS(' ', e.employeename, NULLIF(e.employeemiddlename, ''), NULLIF(e.employeelastname, '')) employeename,
    e.employeeaddress, e.employeecity, e.employeephone, l.loanamount, l.loandate, l.paymode paymentmode
  FROM payroll_loans l INNER JOIN employees e ON e.employeeid = l.employeeid
  WHERE l.employeeid = pemployeeid AND l.loandate BETWEEN pdatefrom AND pdateto ORDER BY l.loandate;
END$$
DELIMITER ;
