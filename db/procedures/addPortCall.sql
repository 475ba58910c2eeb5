DELIMITER //
CREATE PROCEDURE addPortCall(IN pPortCallID INT, IN pStartDate DATETIME, IN pRemarks VARCHAR(500), IN pNorrarixid INT, IN pVesselID INT, IN puserid INT, IN pDateOfArrival DATETIME,
  IN pDateOfDeparture DATETIME, IN pReadyforBilling TINYINT(1), IN pPortCallNumber VARCHAR(100), IN pCallType VARCHAR(100), IN pPortCallStatus VARCHAR(100),
  IN pPortCallPurpose VARCHAR(150), IN pBerthDate DATETIME)
BEGIN
  -- A new call when no call id is given, else the picked call is updated.
  IF IFNULL(pPortCallID, 0) = 0 THEN
    INSERT INTO portcalls (NorrarixID, VesselID, StartDate, DateOfArrival, DateOfDeparture, BerthDate, PortCallNumber, CallType, PortCallStatus, PortCallPurpose, Remarks, ReadyforBilling, UserID)
    VALUES (pNorrarixid, IFNULL(pVesselID, 0), pStartDate, pDateOfArrival, pDateOfDeparture, IF(pBerthDate > '2001-01-01', pBerthDate, NULL), IFNULL(pPortCallNumber, ''),
      IFNULL(pCallType, ''), IFNULL(pPortCallStatus, ''), IFNULL(pPortCallPurpose, ''), IFNULL(pRemarks, ''), IFNULL(pReadyforBilling, 0), puserid);
  ELSE
    UPDATE portcalls SET NorrarixID = pNorrarixid, VesselID = IFNULL(pVesselID, 0), StartDate = pStartDate, DateOfArrival = pDateOfArrival, DateOfDeparture = pDateOfDeparture,
      BerthDate = IF(pBerthDate > '2001-01-01', pBerthDate, NULL), PortCallNumber = IFNULL(pPortCallNumber, ''), CallType = IFNULL(pCallType, ''),
      PortCallStatus = IFNULL(pPortCallStatus, ''), PortCallPurpose = IFNULL(pPortCallPurpose, ''), Remarks = IFNULL(pRemarks, ''), ReadyforBilling = IFNULL(pReadyforBilling, 0),
      UserID = puserid
    WHERE PortCallID = pPortCallID;
  END IF;
END //
DELIMITER ;
