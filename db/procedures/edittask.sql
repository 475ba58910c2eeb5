DELIMITER //
CREATE PROCEDURE edittask(IN ptaskid INT, IN ptaskname VARCHAR(150), IN ptaskType VARCHAR(50))
BEGIN
  UPDATE tasks SET taskname = ptaskname, taskType = IFNULL(ptaskType, '') WHERE taskid = ptaskid;
END //
DELIMITER ;
