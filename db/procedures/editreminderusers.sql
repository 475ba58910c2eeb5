DELIMITER //
CREATE PROCEDURE editreminderusers(IN preminderid INT, IN pemployeeid INT)
BEGIN
  INSERT INTO reminders_employees (reminderid, employeeid) VALUES (preminderid, pemployeeid);
END
 //
DELIMITER ;
