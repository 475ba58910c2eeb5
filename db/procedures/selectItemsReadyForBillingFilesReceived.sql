DELIMITER //
-- BL Billing Status, second list: the BLs whose file accounts received, not yet billed.
CREATE PROCEDURE selectItemsReadyForBillingFilesReceived()
BEGIN
  SELECT v.* FROM vwpackagemonitoring v INNER JOIN trackingblbill t ON t.norrarixid = v.norrarixid
  WHERE t.AccountsFileReceived = 1 AND t.Billed = 0
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
