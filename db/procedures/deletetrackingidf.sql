DELIMITER //
CREATE PROCEDURE deletetrackingidf(IN pnorrarixid INT)
BEGIN
  -- the IDF of a house (HouseTracking's Delete, trackingidf.deletetrackingidf); the other tracking
  -- classes' deletetrackingidf (pitemid, pocnhseid) are called by no screen and are not served
  DELETE FROM trackingidf WHERE norrarixid = pnorrarixid;
END //
DELIMITER ;
