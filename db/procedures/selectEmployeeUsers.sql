DELIMITER $$
CREATE PROCEDURE selectEmployeeUsers()
BEGIN
  SELECT u.userid, u.fullname, u.username, u.usergroup, e.employeeid EmployeeID, e.employeename EmployeeName, e.employeelastname EmployeeLastName, e.employeemiddlename employeeMiddleName
  FROM users u INNER JOIN employees e ON e.employeeid = u.employeeid ORDER BY e.employeename;
END$$
DELIMITER ;
