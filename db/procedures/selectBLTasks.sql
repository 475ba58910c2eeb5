DELIMITER //
CREATE PROCEDURE selectBLTasks(IN pHouseID INT)
BEGIN
  -- The tasks of a house with the staff on each (Info's job tracking).
  SELECT t.taskid, t.taskname, IFNULL(t.taskEnd, '2001-01-01') taskEnd, t.percentComplete, IFNULL(n.HouseBillOfLading, '') HouseBillofLading,
    IFNULL(tt.employeeid, 0) employeeid, IFNULL(e.employeename, '') employeeName, IFNULL(e.employeelastname, '') employeeLastName
  FROM projecttasks t
    LEFT JOIN norrarix n ON n.norrarixid = t.Norrarixid
    LEFT JOIN projecttaskteams tt ON tt.projecttaskid = t.taskid
    LEFT JOIN employees e ON e.employeeid = tt.employeeid
  WHERE t.Norrarixid = pHouseID
  ORDER BY t.taskid;
END //
DELIMITER ;
