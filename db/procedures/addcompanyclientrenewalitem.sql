DELIMITER //
CREATE PROCEDURE addcompanyclientrenewalitem(IN pClientID INT, IN pstickerid INT, IN pexpirydate DATE, IN pLastRenewedDate DATE, IN pDetails VARCHAR(255), IN pUserID INT)
BEGIN
  INSERT INTO clientrenewalitems (ClientID, stickerid, expirydate, LastRenewedDate, Details, UserID)
  VALUES (pClientID, pstickerid, pexpirydate, pLastRenewedDate, IFNULL(pDetails, ''), pUserID);
END //
DELIMITER ;
