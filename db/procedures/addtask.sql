DELIMITER //
CREATE PROCEDURE addtask(IN ptaskname VARCHAR(150), IN ptaskType VARCHAR(50))
BEGIN
  -- a task name that jobs' tasks are picked from
  INSERT INTO tasks (taskname, taskType) VALUES (ptaskname, IFNULL(ptaskType, ''));
END //
DELIMITER ;
