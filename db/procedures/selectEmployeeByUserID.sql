DELIMITER //
CREATE PROCEDURE selectEmployeeByUserID(IN pUserID INT)
BEGIN
  SELECT e.*, IFNULL(d.deptname, '') deptname
  FROM users u
    INNER JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE u.userid = pUserID;
END //
DELIMITER ;
