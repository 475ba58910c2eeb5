DELIMITER //
CREATE PROCEDURE EditDelayReason(IN pnorrarixid INT, IN pDelayReason VARCHAR(255), IN pDelayReasonUpdate VARCHAR(500), IN pUserID INT)
BEGIN
  -- Why a house's clearing (CCVR or duty) is delayed and the latest word on it (Clearing Delays); the change is logged.
  UPDATE norrarix SET DelayReason = IFNULL(pDelayReason, ''), DelayReasonUpdate = IFNULL(pDelayReasonUpdate, '') WHERE norrarixid = pnorrarixid;
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid) VALUES (pnorrarixid, 'DELAY', pDelayReason, pDelayReasonUpdate, IFNULL(pUserID, 0));
END //
DELIMITER ;
