DELIMITER //
-- Marks a project task done (the start page's "task completed"): it leaves the employee's open tasks.
CREATE PROCEDURE CloseTask(IN ptaskid INT)
BEGIN
  UPDATE projecttasks SET percentComplete = 100 WHERE taskid = ptaskid;
END //
DELIMITER ;
