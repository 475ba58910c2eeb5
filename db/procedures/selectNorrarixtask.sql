DELIMITER //
CREATE PROCEDURE selectNorrarixtask(IN pNorrarixId INT)
BEGIN
  -- a job's tasks
  SELECT t.taskid, t.Norrarixid, IFNULL(n.HouseBillOfLading, '') HouseBilloflading, t.taskname, t.taskStart, IFNULL(t.taskEnd, t.taskStart) taskEnd,
    t.duration taskduration, t.percentComplete, t.cost taskcost, t.actualCost taskactualCost, t.hourlyRate
  FROM projecttasks t LEFT JOIN norrarix n ON n.norrarixid = t.Norrarixid
  WHERE t.Norrarixid = pNorrarixId
  ORDER BY t.taskStart, t.taskid;
END //
DELIMITER ;
