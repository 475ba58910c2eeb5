DELIMITER //
CREATE PROCEDURE deletedemurrageinfo(IN pDemurrageID INT)
BEGIN
  DELETE FROM demurrageinfos WHERE DemurrageID = pDemurrageID;
END //
DELIMITER ;
