DELIMITER //
CREATE PROCEDURE selectclientrenewalitemAlerts()
BEGIN
  SELECT r.ItemRenewalID, r.ClientID, IFNULL(c.clientname, '') clientname, r.stickerid, IFNULL(k.stickername, '') stickername,
    r.expirydate, IFNULL(r.LastRenewedDate, r.expirydate) lastrenewedDate, r.Details, r.ItemFinished
  FROM clientrenewalitems r
    LEFT JOIN clients c ON c.ClientId = r.ClientID
    LEFT JOIN log_stickers k ON k.stickerid = r.stickerid
  WHERE r.ItemFinished = 0 AND r.expirydate <= DATE_ADD(CURDATE(), INTERVAL 30 DAY)
  ORDER BY r.expirydate;
END //
DELIMITER ;
