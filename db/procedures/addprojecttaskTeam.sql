DELIMITER //
CREATE PROCEDURE addprojecttaskTeam(IN pprojecttaskid INT, IN pemployeeid INT)
BEGIN
  INSERT INTO projecttaskteams (projecttaskid, employeeid)
  SELECT pprojecttaskid, pemployeeid FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM projecttaskteams WHERE projecttaskid = pprojecttaskid AND employeeid = pemployeeid);
END //
DELIMITER ;
