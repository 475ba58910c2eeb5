DELIMITER //
CREATE PROCEDURE deleteclient(IN pclientid INT)
BEGIN
  DELETE FROM clients WHERE ClientId = pclientid;
END
 //
DELIMITER ;
