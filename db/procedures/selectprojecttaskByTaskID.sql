DELIMITER //
CREATE PROCEDURE selectprojecttaskByTaskID(IN pTaskId INT)
BEGIN
  SELECT t.taskid, t.Norrarixid, IFNULL(n.HouseBillOfLading, '') HouseBilloflading, t.taskname, t.taskStart, IFNULL(t.taskEnd, t.taskStart) taskEnd,
    t.duration taskduration, t.percentComplete
  FROM projecttasks t LEFT JOIN norrarix n ON n.norrarixid = t.Norrarixid
  WHERE t.taskid = pTaskId;
END //
DELIMITER ;
