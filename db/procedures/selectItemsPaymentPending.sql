DELIMITER //
-- BL Billing Status, payments list: the BLs whose bill the client received, not yet paid in full.
CREATE PROCEDURE selectItemsPaymentPending()
BEGIN
  SELECT v.* FROM vwpackagemonitoring v INNER JOIN trackingblbill t ON t.norrarixid = v.norrarixid
  WHERE t.BillDelivered = 1 AND t.FullPaid = 0
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
