DELIMITER //
-- Every package still in the warehouse, one row each with its shipment.
CREATE PROCEDURE selectWarehouseAllBLs()
BEGIN
  SELECT v.* FROM vwpackagemonitoring v JOIN packages p ON p.packageid = v.packageid
  WHERE p.PkgQtyLeft > 0
  ORDER BY v.clientname, v.HouseBillOfLading, v.packageid;
END //
DELIMITER ;
