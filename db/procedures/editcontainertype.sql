DELIMITER //
CREATE PROCEDURE editcontainertype(IN pcontainertypeid INT, IN pcontainertypename VARCHAR(100), IN pcontainertype VARCHAR(50), IN pcontainertypecode VARCHAR(20))
BEGIN
  UPDATE containertypes SET containertypename = pcontainertypename, containertype = pcontainertype, containertypecode = pcontainertypecode WHERE containertypeid = pcontainertypeid;
END //
DELIMITER ;
