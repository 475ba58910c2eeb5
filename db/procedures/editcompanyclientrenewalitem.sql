DELIMITER //
CREATE PROCEDURE editcompanyclientrenewalitem(IN pItemRenewalID INT, IN pClientID INT, IN pstickerid INT, IN pexpirydate DATE, IN pLastRenewedDate DATE, IN pUserID INT, IN pDetails VARCHAR(255), IN pItemFinished SMALLINT)
BEGIN
  UPDATE clientrenewalitems SET ClientID = pClientID, stickerid = pstickerid, expirydate = pexpirydate, LastRenewedDate = pLastRenewedDate,
    UserID = pUserID, Details = IFNULL(pDetails, ''), ItemFinished = pItemFinished
  WHERE ItemRenewalID = pItemRenewalID;
END //
DELIMITER ;
