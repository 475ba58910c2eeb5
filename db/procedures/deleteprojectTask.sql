DELIMITER //
CREATE PROCEDURE deleteprojectTask(IN ptaskID INT)
BEGIN
  DELETE FROM projecttaskteams WHERE projecttaskid = ptaskID;
  DELETE FROM projecttasks WHERE taskid = ptaskID;
END //
DELIMITER ;
