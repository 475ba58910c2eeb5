DELIMITER //
-- Marks a house BL cleared (delivered) on the date given at its place of delivery (Demurage Info): its release record
-- takes the date and place, and the house leaves the demurrage list.
CREATE PROCEDURE updateClearedContainer1(IN pDateCleared DATETIME, IN pnorrarixid INT, IN pUserID INT, IN pPlaceOfDelivery VARCHAR(150))
BEGIN
  INSERT INTO trackingrelease (norrarixid, delivered, datedelivered, PlaceOfDelivery, DateUpdated, UserID)
  VALUES (pnorrarixid, 1, pDateCleared, IFNULL(pPlaceOfDelivery, ''), NOW(), pUserID)
  ON DUPLICATE KEY UPDATE delivered = 1, datedelivered = pDateCleared, PlaceOfDelivery = IFNULL(pPlaceOfDelivery, ''), DateUpdated = NOW(), UserID = pUserID;
  UPDATE norrarix SET trackingstatus = 'Cleared' WHERE norrarixid = pnorrarixid;
END //
DELIMITER ;
