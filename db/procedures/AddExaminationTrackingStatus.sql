DELIMITER //
CREATE PROCEDURE AddExaminationTrackingStatus(IN pTrackingStatus VARCHAR(100))
BEGIN
  INSERT INTO trackingexaminationstatus (trackingStatus) VALUES (pTrackingStatus);
END //
DELIMITER ;
