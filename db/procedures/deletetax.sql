DELIMITER //
CREATE PROCEDURE deletetax(IN ptaxid INT)
BEGIN
  DELETE FROM taxes WHERE taxid = ptaxid;
END //
DELIMITER ;
