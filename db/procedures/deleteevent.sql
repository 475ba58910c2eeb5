DELIMITER //
CREATE PROCEDURE deleteevent(IN peventid INT)
BEGIN
  DELETE FROM events WHERE EventId = peventid;
END
 //
DELIMITER ;
