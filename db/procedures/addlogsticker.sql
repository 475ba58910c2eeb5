DELIMITER //
-- A kind of vehicle renewal item (roadworthy, insurance...), as the Renewal Items screen enters it.
CREATE PROCEDURE addlogsticker(IN pstickerName VARCHAR(100))
BEGIN
  INSERT INTO log_stickers (stickername) VALUES (pstickerName);
END //
DELIMITER ;
