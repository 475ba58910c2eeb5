DELIMITER //
CREATE PROCEDURE deletehousedocument(IN phousedocid INT)
BEGIN
  DELETE FROM documentshouse WHERE housedocid = phousedocid;
END //
DELIMITER ;
