DELIMITER $$
CREATE PROCEDURE payrollrptSelectLetterAllowancedetail(IN pAllowanceID INT, IN pDate DATE)
BEGIN
  SELECT IFNULL(b.BankCode, 0) BankCode, SUM(ea.allowanceamount) AllowanceTotal, IFNULL(b.empbankname, '') empbankname, COUNT(*) NoOfStaff, a.allowancename,
    MONTHNAME(pDate) SalaryMonth, CAST(YEAR(pDate) AS CHAR) SalaryYear
  FROM payrollpayments pp
    INNER JOIN payrollemployeeallowances ea ON ea.employeeid = pp.employeeid AND ea.allowanceid = pAllowanceID AND ea.allowancestatus = 'ACTIVE'
    INNER JOIN payrollallowances a ON a.allowanceid = ea.allowanceid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = pp.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
  WHERE YEAR(pp.salarydate) = YEAR(pDate) AND MONTH(pp.salarydate) = MONTH(pDate)
  GROUP BY b.empbankid, b.BankCode, b.empbankname, a.allowancename ORDER BY b.empbankname;
END$$
DELIMITER ;
