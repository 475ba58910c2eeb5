DELIMITER $$
CREATE PROCEDURE payrollrptSelectEmployeeMonthSalaryDetails(IN pSalaryDate DATE)
BEGIN
  SELECT IFNULL(b.BankCode, 0) BankCode, SUM(pp.netpay) TakeHome, IFNULL(b.empbankname, '') empbankname, COUNT(*) NoOfStaff,
    MONTHNAME(pSalaryDate) SalaryMonth, CAST(YEAR(pSalaryDate) AS CHAR) SalaryYear
  FROM payrollpayments pp
    LEFT JOIN payrollbasicsalary s ON s.employeeid = pp.employeeid
    LEFT JOIN payrollempbanks b ON b.empbankid = s.bankid
  WHERE YEAR(pp.salarydate) = YEAR(pSalaryDate) AND MONTH(pp.salarydate) = MONTH(pSalaryDate) AND IFNULL(s.bankpay, 1) = 1
  GROUP BY b.empbankid, b.BankCode, b.empbankname ORDER BY b.empbankname;
END$$
DELIMITER ;
