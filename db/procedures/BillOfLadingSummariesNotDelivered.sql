DELIMITER //
CREATE PROCEDURE BillOfLadingSummariesNotDelivered()
BEGIN
  -- Houses not delivered yet, with their packages and the number of their approved agency permits (MDA page).
  -- No table keeps a supplier invoice or UCR for a house: those come back empty.
  SELECT v.*, IFNULL(v.NoOfPkgs, 0) TotalPkgs,
    (SELECT COUNT(*) FROM importpermits ip WHERE ip.NorrarixID = v.norrarixid AND ip.PermitStatus = 'APPROVED') ApprovedPermits,
    '' SupplierInvoice, '' UCR
  FROM vwpackagemonitoring v
  WHERE v.HouseDelivered = 0
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
