DELIMITER //
CREATE PROCEDURE addpriority(IN pname VARCHAR(100))
BEGIN
  INSERT INTO priorities (priorityname) VALUES (pname);
END //
DELIMITER ;
