DELIMITER //
CREATE PROCEDURE BillOfLadingSummariesNotDelivered()
BEGIN
  -- Houses not delivered yet, with their packages, the number of their approved agency permits, their supplier's invoice and UCR (MDA page).
  SELECT v.*, IFNULL(v.NoOfPkgs, 0) TotalPkgs,
    (SELECT COUNT(*) FROM importpermits ip WHERE ip.NorrarixID = v.norrarixid AND ip.PermitStatus = 'APPROVED') ApprovedPermits,
    n.SupplierInvoice, n.UCR
  FROM vwpackagemonitoring v JOIN norrarix n ON n.norrarixid = v.norrarixid
  WHERE v.HouseDelivered = 0
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
