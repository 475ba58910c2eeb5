DELIMITER //
CREATE PROCEDURE editHousedocumenttype(IN pHousedocumenttypeid INT, IN pname VARCHAR(150))
BEGIN
  UPDATE housedocumenttypes SET documentname = pname WHERE Housedocumenttypeid = pHousedocumenttypeid;
END
 //
DELIMITER ;
