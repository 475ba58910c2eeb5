DELIMITER //
CREATE PROCEDURE selectEmployeeTasks(IN pemployeeid INT)
BEGIN
  -- The unfinished project tasks the employee is on, with their house BL and client, soonest end first.
  SELECT t.taskid, t.Norrarixid, IFNULL(c.clientname, '') clientname, IFNULL(n.HouseBillOfLading, '') HouseBillofLading, t.taskname,
    IFNULL(t.taskEnd, CURDATE()) taskEnd, t.percentComplete, e.employeeid, e.employeename employeeName, e.employeelastname employeeLastName,
    e.employeemiddlename employeeMiddleName, e.status EmployeeStatus
  FROM projecttaskteams tt
    INNER JOIN projecttasks t ON t.taskid = tt.projecttaskid
    INNER JOIN employees e ON e.employeeid = tt.employeeid
    LEFT JOIN norrarix n ON n.norrarixid = t.Norrarixid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE tt.employeeid = pemployeeid AND t.percentComplete < 100
  ORDER BY t.taskEnd;
END //
DELIMITER ;
