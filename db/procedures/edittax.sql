DELIMITER //
CREATE PROCEDURE edittax(IN ptaxid INT, IN ptaxname VARCHAR(100), IN ptaxrate DECIMAL(10,4))
BEGIN
  UPDATE taxes SET taxname = ptaxname, taxrate = ptaxrate WHERE taxid = ptaxid;
END //
DELIMITER ;
