DELIMITER //
-- The start page's accounting counts: houses not invoiced yet, houses not delivered yet and clients without an
-- address or phone.
CREATE PROCEDURE selectAccountingNotification(OUT blNotInvoiced SMALLINT, OUT BLPending SMALLINT, OUT custInfo SMALLINT)
BEGIN
  SELECT COUNT(*) INTO blNotInvoiced FROM norrarix n WHERE NOT EXISTS (SELECT 1 FROM clientinvoices i WHERE i.houseid = n.norrarixid);
  SELECT COUNT(*) INTO BLPending FROM norrarix n WHERE NOT EXISTS (SELECT 1 FROM trackingrelease r WHERE r.norrarixid = n.norrarixid AND r.delivered = 1);
  SELECT COUNT(*) INTO custInfo FROM clients WHERE IFNULL(clientaddress, '') = '' OR IFNULL(clientphone, '') = '';
END //
DELIMITER ;
