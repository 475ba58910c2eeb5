DELIMITER //
CREATE PROCEDURE deleteprojecttaskTeam(IN pprojecttaskid INT, IN pemployeeId INT)
BEGIN
  DELETE FROM projecttaskteams WHERE projecttaskid = pprojecttaskid AND employeeid = pemployeeId;
END //
DELIMITER ;
