DELIMITER //
CREATE PROCEDURE editoceanmasterTerminal(IN poceanmasterid INT, IN pdischargeterminalID INT)
BEGIN
  -- Only the discharge terminal of a master changes.
  UPDATE oceanmasters SET DischargeTerminalId = IFNULL(pdischargeterminalID, 0) WHERE oceanmasterid = poceanmasterid;
END //
DELIMITER ;
