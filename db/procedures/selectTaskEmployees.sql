DELIMITER //
CREATE PROCEDURE selectTaskEmployees(IN ptaskid INT)
BEGIN
  -- the staff a task is given to
  SELECT tt.projecttaskid taskid, e.employeeid, e.employeename, e.employeelastname employeeLastName
  FROM projecttaskteams tt INNER JOIN employees e ON e.employeeid = tt.employeeid
  WHERE tt.projecttaskid = ptaskid
  ORDER BY e.employeename;
END //
DELIMITER ;
