DELIMITER //
CREATE PROCEDURE selectclientrenewalitemsByID(IN pItemRenewalID INT)
BEGIN
  SELECT r.ItemRenewalID, r.ClientID, IFNULL(c.clientname, '') Clientname, r.stickerid, IFNULL(k.stickername, '') stickername,
    r.expirydate, IFNULL(r.LastRenewedDate, r.expirydate) lastrenewedDate, r.Details, r.ItemFinished
  FROM clientrenewalitems r
    LEFT JOIN clients c ON c.ClientId = r.ClientID
    LEFT JOIN log_stickers k ON k.stickerid = r.stickerid
  WHERE r.ItemRenewalID = pItemRenewalID
  ORDER BY r.expirydate;
END //
DELIMITER ;
