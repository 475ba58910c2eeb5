DELIMITER //
CREATE PROCEDURE deleteHousedocumenttype(IN pHousedocumenttypeid INT)
BEGIN
  DELETE FROM housedocumenttypes WHERE Housedocumenttypeid = pHousedocumenttypeid;
END
 //
DELIMITER ;
