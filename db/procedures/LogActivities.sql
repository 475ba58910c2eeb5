DELIMITER //
CREATE PROCEDURE LogActivities(IN pCreatedby VARCHAR(100), IN pActivity VARCHAR(500), IN pActivityCategory VARCHAR(50),
  IN pHostDescription VARCHAR(255), IN pCreatorID INT)
BEGIN
  INSERT INTO logactivities (Createdby, Activity, ActivityCategory, ActivitydateTime, HostDescription, CreatorID)
  VALUES (IFNULL(pCreatedby, ''), IFNULL(pActivity, ''), IFNULL(pActivityCategory, ''), NOW(), IFNULL(pHostDescription, ''), IFNULL(pCreatorID, 0));
END //
DELIMITER ;
