DELIMITER //
CREATE PROCEDURE addissuetype(IN pname VARCHAR(100))
BEGIN
  INSERT INTO issuetypes (issuetype) VALUES (pname);
END //
DELIMITER ;
