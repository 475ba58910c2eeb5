DELIMITER //
CREATE PROCEDURE SelectClientrenewalitemAlertsCount()
BEGIN
  -- How many open client renewal items fall due within 30 days (the rows selectclientrenewalitemAlerts lists).
  SELECT COUNT(*) NoOfItems FROM clientrenewalitems
    WHERE ItemFinished = 0 AND expirydate <= DATE_ADD(CURDATE(), INTERVAL 30 DAY);
END //
DELIMITER ;
