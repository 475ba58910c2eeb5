DELIMITER //
-- The house's Saturday job, while its Saturday is not past (Shipment Monitoring ticks its Saturday box from it).
CREATE PROCEDURE SelectBLSaturdayJob(IN pNorrarixID INT)
BEGIN
  SELECT norrarixid, SaturdayDate FROM saturdayjobs WHERE norrarixid = pNorrarixID AND SaturdayDate >= CURDATE();
END //
DELIMITER ;
