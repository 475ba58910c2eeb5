DELIMITER //
CREATE PROCEDURE selectmemoByDate(IN pDateFrom DATE, IN pDateTo DATE, IN pUserID INT)
BEGIN
  SELECT m.memoid memoId, m.Amount amount, m.userid, m.memodate, IFNULL(m.MemoContent, '') memoContent, m.memostatus,
    IFNULL(d.deptid, 0) DeptID, IFNULL(d.deptname, '') deptname, m.MemoTypeID memotypeID, IFNULL(t.memotype, '') MemoType,
    IFNULL(t.MemoText, '') MemoText, IFNULL(t.MemoText1, '') MemoText1, m.Subject, m.FromStaffID employeeID,
    IFNULL(e.employeename, '') EmployeeName, IFNULL(e.employeetitle, '') employeeTitle, IFNULL(e.employeelastname, '') EmployeeLastName,
    IFNULL(e.employeemiddlename, '') EmployeeMiddleName, m.RequestApproval, m.CashRequest, IFNULL(b.bankname, '') bankname,
    m.Payee, m.ChequeNo, m.CurrencyID, IFNULL(c.currencysymbol, '') CurrencySymbol
  FROM memos m
    LEFT JOIN employees e ON e.employeeid = m.FromStaffID
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN memotypes t ON t.memotypeid = m.MemoTypeID
    LEFT JOIN banks b ON b.bankid = m.BankID
    LEFT JOIN freightcurrencies c ON c.freightcurrencyid = m.CurrencyID
  WHERE m.memodate BETWEEN pDateFrom AND pDateTo
    AND (m.userid = pUserID
      OR m.memoid IN (SELECT s.memoid FROM memostaff s JOIN users u ON u.employeeid = s.employeeid WHERE u.userid = pUserID)
      OR m.memoid IN (SELECT md.memoid FROM memodepts md JOIN employees re ON re.deptid = md.deptid JOIN users u ON u.employeeid = re.employeeid WHERE u.userid = pUserID))
  ORDER BY m.memodate DESC, m.memoid DESC;
END //
DELIMITER ;
