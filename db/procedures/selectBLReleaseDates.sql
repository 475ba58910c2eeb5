DELIMITER //
-- The dates a house BL's file was closed by operations and the BL delivered (2001-01-01 where not yet), for the billing lists.
CREATE PROCEDURE selectBLReleaseDates(IN pNorrarixID INT)
BEGIN
  SELECT IFNULL(DateClosed, IFNULL(datedelivered, '2001-01-01')) DateClosed, IFNULL(datedelivered, '2001-01-01') datedelivered
  FROM trackingrelease WHERE norrarixid = pNorrarixID;
END //
DELIMITER ;
