DELIMITER //
CREATE PROCEDURE editDateReceived(IN pOceanmasterID INT, IN pDate DATETIME)
BEGIN
  -- The date a master's documents came in (its stamp), as the port tracking screen's New BLs page corrects it.
  UPDATE oceanmasters SET masterStamp = pDate WHERE oceanmasterid = pOceanmasterID;
END //
DELIMITER ;
