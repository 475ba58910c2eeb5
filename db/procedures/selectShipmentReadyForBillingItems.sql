DELIMITER //
CREATE PROCEDURE selectShipmentReadyForBillingItems()
BEGIN
  SELECT v.*, r.Billed, r.CompanyDelivery, r.Preventive CustomPreventive, r.delivered Delivered, r.DeliveryRemarks, r.GatedOut, r.Gatedoutdate GatedOutDate,
    r.PreventiveDate, r.PreventiveRemarks, r.ReadyForBilling, r.ReceivedBy, r.Warehouse, r.Waybill WaybillNo, r.datedelivered, re.TerminalReleaseDate, b.datedutypaid
  FROM vwpackagemonitoring v
    INNER JOIN trackingrelease r ON r.norrarixid = v.norrarixid AND r.ReadyForBilling = 1 AND r.Billed = 0
    LEFT JOIN trackingrelexam re ON re.norrarixid = v.norrarixid
    LEFT JOIN trackingboe b ON b.norrarixid = v.norrarixid
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
