DELIMITER $$
CREATE PROCEDURE SelectemployeeOnLeave()
BEGIN
  SELECT l.LeaveID, l.employeeid EmployeeID, e.employeename employeeName, e.employeelastname employeeLastName, e.employeemiddlename employeeMiddleName,
    e.deptid DeptID, IFNULL(d.deptname, '') DeptName, IFNULL(d.DeptHeadID, 0) DeptHeadID, l.NoOfDays, l.LeaveDate, IFNULL(l.LeaveEnd, l.LeaveDate) LeaveEnd,
    l.userid, IFNULL(u.fullname, '') fullname, l.Notes, l.ApprovedByID, IFNULL(a.employeename, '') approverName, IFNULL(a.employeelastname, '') approverLName,
    IFNULL(a.employeemiddlename, '') approverMName, l.AuthorizedByID, IFNULL(z.employeename, '') AuthorizerName, IFNULL(z.employeelastname, '') AuthorizerLName,
    IFNULL(z.employeemiddlename, '') AuthorizerMName, l.DateStamp, l.Status, l.ExcuseType, l.ContactNumber, IFNULL(l.ResumeDate, IFNULL(l.LeaveEnd, l.LeaveDate)) ResumeDate,
    l.RelieverID, IFNULL(r.employeename, '') RelieverName, IFNULL(r.employeelastname, '') RelieverLastName, IFNULL(r.employeemiddlename, '') RelieverMiddleName,
    GREATEST(DATEDIFF(IFNULL(l.LeaveEnd, l.LeaveDate), CURDATE()), 0) DaysLeft,
    IFNULL(eu.Hr, 0) Hr, IFNULL(eu.DeptHead, 0) DeptHead, IFNULL(eu.GM, 0) GM, IFNULL(eu.MD, 0) MD
  FROM employeeleaves l
    INNER JOIN employees e ON e.employeeid = l.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN users u ON u.userid = l.userid
    LEFT JOIN (SELECT employeeid, MAX(Hr) Hr, MAX(DeptHead) DeptHead, MAX(GM) GM, MAX(MD) MD FROM users GROUP BY employeeid) eu ON eu.employeeid = l.employeeid
    LEFT JOIN employees a ON a.employeeid = l.ApprovedByID
    LEFT JOIN employees z ON z.employeeid = l.AuthorizedByID
    LEFT JOIN employees r ON r.employeeid = l.RelieverID
  WHERE l.Permission = 0 AND l.Status = 'LEAVE TAKEN' ORDER BY l.LeaveEnd;
END$$
DELIMITER ;
