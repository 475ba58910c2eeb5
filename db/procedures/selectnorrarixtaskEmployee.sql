DELIMITER //
CREATE PROCEDURE selectnorrarixtaskEmployee(IN pHouseId INT, IN pEmployeeID INT, IN pTaskID INT)
BEGIN
  -- the tasks given to an employee, of one job when given, or the one task asked for
  SELECT DISTINCT t.taskid, t.Norrarixid, IFNULL(n.HouseBillOfLading, '') Housebilloflading, t.taskname, t.taskStart, IFNULL(t.taskEnd, t.taskStart) taskEnd,
    t.duration taskduration, t.percentComplete, t.cost taskcost, t.actualCost taskactualCost, t.hourlyRate
  FROM projecttasks t
    INNER JOIN projecttaskteams tt ON tt.projecttaskid = t.taskid
    LEFT JOIN norrarix n ON n.norrarixid = t.Norrarixid
  WHERE IF(IFNULL(pTaskID, 0) <> 0, t.taskid = pTaskID, tt.employeeid = pEmployeeID AND (IFNULL(pHouseId, 0) = 0 OR t.Norrarixid = pHouseId))
  ORDER BY t.taskStart, t.taskid;
END //
DELIMITER ;
