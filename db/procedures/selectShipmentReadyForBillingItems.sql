DELIMITER //
-- BL Billing Status, first list: the BLs operations closed (delivered, ready for billing, not billed) whose file accounts
-- have not yet received.
CREATE PROCEDURE selectShipmentReadyForBillingItems()
BEGIN
  SELECT v.*, r.Billed, r.CompanyDelivery, r.Preventive CustomPreventive, r.delivered Delivered, r.DeliveryRemarks, r.GatedOut,
    IFNULL(r.Gatedoutdate, '2001-01-01') GatedOutDate, IFNULL(r.PreventiveDate, '2001-01-01') PreventiveDate, r.PreventiveRemarks, r.ReadyForBilling, r.ReceivedBy,
    r.Warehouse, r.Waybill WaybillNo, IFNULL(r.datedelivered, '2001-01-01') datedelivered, IFNULL(re.TerminalReleaseDate, '2001-01-01') TerminalReleaseDate,
    IFNULL(b.datedutypaid, '2001-01-01') datedutypaid
  FROM vwpackagemonitoring v
    INNER JOIN trackingrelease r ON r.norrarixid = v.norrarixid AND r.ReadyForBilling = 1 AND r.Billed = 0
    LEFT JOIN trackingrelexam re ON re.norrarixid = v.norrarixid
    LEFT JOIN trackingboe b ON b.norrarixid = v.norrarixid
  WHERE NOT EXISTS (SELECT 1 FROM trackingblbill t WHERE t.norrarixid = v.norrarixid AND t.AccountsFileReceived = 1)
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
