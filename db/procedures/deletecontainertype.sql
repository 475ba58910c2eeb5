DELIMITER //
CREATE PROCEDURE deletecontainertype(IN pcontainertypeid INT)
BEGIN
  DELETE FROM containertypes WHERE containertypeid = pcontainertypeid;
END //
DELIMITER ;
