DELIMITER //
CREATE PROCEDURE editTrackingBL(IN pOceanmasterID INT, IN pNorrarixID INT, IN pTerminalID INT, IN pETA DATETIME, IN pShippingLineID INT, IN pVesselID INT,
  IN pRemarks VARCHAR(500), IN pUserID INT, IN pUpdateStatus TINYINT(1), IN pStatus VARCHAR(50), IN pDateSentForDuty DATETIME)
BEGIN
  -- The port tracking screen's Track BL update: the master's arrival date, and the discharge terminal, line and vessel
  -- picked (one not picked stays); the remarks go into the house's tracking log; a BOE status picked is kept with the
  -- house's bill of entry, sent for duty on the date given.
  UPDATE oceanmasters SET ETA = IFNULL(DATE(pETA), ETA),
    DischargeTerminalId = IF(IFNULL(pTerminalID, 0) > 0, pTerminalID, DischargeTerminalId),
    ShippingLineId = IF(IFNULL(pShippingLineID, 0) > 0, pShippingLineID, ShippingLineId),
    VesselId = IF(IFNULL(pVesselID, 0) > 0, pVesselID, VesselId)
  WHERE oceanmasterid = pOceanmasterID;
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pNorrarixID, 'TRACKING UPDATE', IF(IFNULL(pUpdateStatus, 0) = 1, pStatus, NULL), IFNULL(pRemarks, ''), IFNULL(pUserID, 0));
  IF IFNULL(pUpdateStatus, 0) = 1 THEN
    INSERT INTO trackingboe (norrarixid, BOEStatus, DutyAdviceDate, DateUpdated, UserID) VALUES (pNorrarixID, IFNULL(pStatus, ''), pDateSentForDuty, NOW(), IFNULL(pUserID, 0))
    ON DUPLICATE KEY UPDATE BOEStatus = VALUES(BOEStatus), DutyAdviceDate = VALUES(DutyAdviceDate), DateUpdated = NOW(), UserID = VALUES(UserID);
  END IF;
END //
DELIMITER ;
