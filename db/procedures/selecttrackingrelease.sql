DELIMITER //
CREATE PROCEDURE selecttrackingrelease(IN pitemid INT)
BEGIN
  SELECT norrarixid, delivered, IFNULL(releasedate, '2001-01-01') releasedate, IFNULL(datedelivered, '2001-01-01') datedelivered, Preventive CustomPreventive,
    IFNULL(PreventiveDate, '2001-01-01') PreventiveDate, PreventiveRemarks, GatedOut, IFNULL(Gatedoutdate, '2001-01-01') GatedOutDate, CompanyDelivery, ReadyForBilling, Billed,
    ReceivedBy, Waybill WaybillNo, DeliveryRemarks, Warehouse, IFNULL(DateUpdated, DeliveryStamp) DeliveryStamp, DemurrageAmount, DemurragePaidByConsignee,
    DemurragePaidByCompany, IFNULL(DemurageDatePaid, '2001-01-01') DemurageDatePaid, GatedOutRemarks, PlaceOfDelivery
  FROM trackingrelease WHERE norrarixid = pitemid;
END //
DELIMITER ;
