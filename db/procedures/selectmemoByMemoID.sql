DELIMITER //
CREATE PROCEDURE selectmemoByMemoID(IN pmemoid INT)
BEGIN
  SELECT m.memoid memoID, m.memodate MemoDate, m.MemoStamp, m.Subject, IFNULL(m.MemoContent, '') memoContent, m.Amount, m.memostatus memoStatus,
    m.RequestApproval, IFNULL(m.MemoComments, '') MemoComments, m.Payee, m.ChequeNo, IFNULL(t.memotype, '') MemoType,
    IFNULL(t.MemoText, '') MemoText, IFNULL(t.MemoText1, '') MemoText1, IFNULL(e.employeename, '') employeeName,
    IFNULL(e.employeemiddlename, '') employeeMiddleName, IFNULL(e.employeelastname, '') employeeLastName,
    IFNULL(e.employeetitle, '') employeetitle, IFNULL(d.deptname, '') deptname
  FROM memos m
    LEFT JOIN memotypes t ON t.memotypeid = m.MemoTypeID
    LEFT JOIN employees e ON e.employeeid = m.FromStaffID
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE m.memoid = pmemoid;
END //
DELIMITER ;
