DELIMITER //
-- Purges the master BLs due (ETA) in the period (the screen allows only periods over three years old): the masters,
-- their containers and tracking, their houses with their tracking, packages and items. What was billed, paid and
-- posted on them (invoices, payments, expenses, transactions) is kept, so the books do not change.
CREATE PROCEDURE purgemastershipment(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  DROP TEMPORARY TABLE IF EXISTS tmpPurgeMasters;
  CREATE TEMPORARY TABLE tmpPurgeMasters AS SELECT oceanmasterid FROM oceanmasters WHERE ETA BETWEEN pdatefrom AND pdateto;
  DROP TEMPORARY TABLE IF EXISTS tmpPurgeHouses;
  CREATE TEMPORARY TABLE tmpPurgeHouses AS SELECT norrarixid FROM norrarix WHERE oceanmasterid IN (SELECT oceanmasterid FROM tmpPurgeMasters);
  DELETE FROM items WHERE packageid IN (SELECT packageid FROM packages WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses));
  DELETE FROM packages WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM norrarixtracking WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingidf WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingfcvr WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingboe WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingcompliance WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingrelease WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingrelexam WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingshippingline WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM trackingblbill WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM norrarix WHERE norrarixid IN (SELECT norrarixid FROM tmpPurgeHouses);
  DELETE FROM shipmentcontainers WHERE oceanmasterid IN (SELECT oceanmasterid FROM tmpPurgeMasters);
  DELETE FROM oceanmastertracking WHERE oceanmasterid IN (SELECT oceanmasterid FROM tmpPurgeMasters);
  DELETE FROM oceanmasters WHERE oceanmasterid IN (SELECT oceanmasterid FROM tmpPurgeMasters);
  DROP TEMPORARY TABLE tmpPurgeHouses;
  DROP TEMPORARY TABLE tmpPurgeMasters;
END //
DELIMITER ;
