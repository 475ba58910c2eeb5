DELIMITER //
-- The house's Saturday job, if it has one.
CREATE PROCEDURE SelectBLSaturdayJob(IN pNorrarixID INT)
BEGIN
  SELECT norrarixid, SaturdayDate FROM saturdayjobs WHERE norrarixid = pNorrarixID;
END //
DELIMITER ;
