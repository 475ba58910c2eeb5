DELIMITER //
CREATE PROCEDURE selectMemoStaffRecipients(IN pmemoid INT)
BEGIN
  SELECT s.memoid memoID, e.employeeName, e.employeeMiddleName, e.employeeLastName, e.employeetitle, IFNULL(d.deptname, '') deptname, s.ToStaffCopy
  FROM memostaff s JOIN employees e ON e.employeeid = s.employeeid LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE s.memoid = pmemoid
  UNION ALL
  SELECT md.memoid, e.employeeName, e.employeeMiddleName, e.employeeLastName, e.employeetitle, IFNULL(d.deptname, ''), 0
  FROM memodepts md JOIN employees e ON e.deptid = md.deptid AND e.status <> 'INACTIVE' LEFT JOIN payrolldepts d ON d.deptid = md.deptid
  WHERE md.memoid = pmemoid;
END //
DELIMITER ;
