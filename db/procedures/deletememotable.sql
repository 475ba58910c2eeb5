DELIMITER //
CREATE PROCEDURE deletememotable(IN pItemid INT)
BEGIN
  DELETE FROM memotable WHERE ItemID = pItemid;
END //
DELIMITER ;
