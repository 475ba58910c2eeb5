DELIMITER //
CREATE PROCEDURE editsticker(IN pstickerid INT, IN pstickerName VARCHAR(100))
BEGIN
  UPDATE log_stickers SET stickername = pstickerName WHERE stickerid = pstickerid;
END //
DELIMITER ;
