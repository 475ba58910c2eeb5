DELIMITER $$
CREATE PROCEDURE CheckDepMemberLeaveDateStatus(IN pStartDate DATE, IN pEndDate DATE, IN pDeptID INT)
BEGIN
  SELECT COUNT(*) EmpLeaveNo FROM employeeleaves l INNER JOIN employees e ON e.employeeid = l.employeeid
  WHERE e.deptid = pDeptID AND l.Permission = 0 AND l.Status IN ('APPROVED', 'AUTHORIZED', 'LEAVE TAKEN')
    AND l.LeaveDate <= pEndDate AND IFNULL(l.LeaveEnd, l.LeaveDate) >= pStartDate;
END$$
DELIMITER ;
