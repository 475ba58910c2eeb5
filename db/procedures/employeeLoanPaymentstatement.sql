DELIMITER $$
CREATE PROCEDURE employeeLoanPaymentstatement(IN pdatefrom DATE, IN pdateto DATE, IN pemployeeid INT)
BEGIN
  SELECT CAST(e.employeeid AS CHAR) employeeid, CONCAT_WS(' ', e.employeename, NULLIF(e.employeemiddlename, ''), NULLIF(e.employeelastname, '')) employeename,
    e.employeeaddress, e.employeecity, e.employeephone, p.amountpaid, p.datepaid, p.paymentmode
  FROM payroll_loanpayments p INNER JOIN employees e ON e.employeeid = p.employeeid
  WHERE p.employeeid = pemployeeid AND p.datepaid BETWEEN pdatefrom AND pdateto ORDER BY p.datepaid;
END$$
DELIMITER ;
