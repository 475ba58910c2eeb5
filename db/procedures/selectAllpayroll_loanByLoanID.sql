DELIMITER $$
CREATE PROCEDURE selectAllpayroll_loanByLoanID(IN pLoanID INT)
BEGIN
  SELECT l.loanid, l.loanid LoanID, l.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, e.employeeLastName, e.employeeMiddleName, l.loanamount,
    IFNULL(l.loandate, DATE '0001-01-01') loandate, l.user userid, IFNULL(u.username, '') username, l.notes, l.paymode,
    IFNULL(p.paid, 0) TotalPaid, l.loanamount - IFNULL(p.paid, 0) LoanBalance, l.loanid TransactionNo
  FROM payroll_loans l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN users u ON u.userid = l.user
    LEFT JOIN (SELECT LoanID, SUM(amountpaid) paid FROM payroll_loanpayments GROUP BY LoanID) p ON p.LoanID = l.loanid
  WHERE l.loanid = pLoanID;
END$$
DELIMITER ;
