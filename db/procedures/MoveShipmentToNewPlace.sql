DELIMITER //
CREATE PROCEDURE MoveShipmentToNewPlace(IN pHouseID INT, IN pNew VARCHAR(20), IN pOld VARCHAR(50), IN puserID INT, IN pTermRelDate DATETIME)
BEGIN
  -- pNew is the stage code of the monitoring menus; the house is listed on the page of that stage, under the stage name the
  -- tracking screen compares (COMPLIANCE, SHIPPING LINE, EXAMINATION, DELIVERY).
  DECLARE vstatus VARCHAR(50);
  SET vstatus = CASE LOWER(pNew)
    WHEN 'ccvr' THEN 'CCVR' WHEN 'boe' THEN 'BOE' WHEN 'com' THEN 'COMPLIANCE' WHEN 'do' THEN 'SHIPPING LINE'
    WHEN 'exs' THEN 'EXAMINATION' WHEN 'trl' THEN 'DELIVERY' WHEN 'rfb' THEN 'Delivered'
    WHEN 'bil' THEN 'Billed' WHEN 'bild' THEN 'Billed' WHEN 'fp' THEN 'PAID' ELSE pNew END;
  UPDATE norrarix SET trackingstatus = vstatus WHERE norrarixid = pHouseID;
  IF LOWER(pNew) = 'trl' AND pTermRelDate > '2001-01-01' THEN
    UPDATE trackingrelexam SET TerminalReleaseDate = pTermRelDate, TermRel = 1 WHERE norrarixid = pHouseID;
  END IF;
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pHouseID, 'MOVED', vstatus, CONCAT('FROM ', IFNULL(pOld, '')), puserID);
END //
DELIMITER ;
