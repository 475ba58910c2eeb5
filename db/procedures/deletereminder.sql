DELIMITER //
CREATE PROCEDURE deletereminder(IN preminderid INT, IN pemployeeid INT)
BEGIN
  DELETE FROM reminders_employees WHERE reminderid = preminderid AND employeeid = pemployeeid;
END
 //
DELIMITER ;
