DELIMITER //
CREATE PROCEDURE addcontainertype(IN pcontainertypename VARCHAR(100), IN pcontainertype VARCHAR(50), IN pcontainertypecode VARCHAR(20))
BEGIN
  INSERT INTO containertypes (containertypename, containertype, containertypecode) VALUES (pcontainertypename, pcontainertype, pcontainertypecode);
END //
DELIMITER ;
