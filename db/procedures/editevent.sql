DELIMITER //
CREATE PROCEDURE editevent(IN peventid INT, IN pname VARCHAR(150))
BEGIN
  UPDATE events SET eventname = pname WHERE EventId = peventid;
END
 //
DELIMITER ;
