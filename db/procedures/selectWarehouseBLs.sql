DELIMITER //
-- The packages of client pClientID still in the warehouse, one row each with its shipment.
CREATE PROCEDURE selectWarehouseBLs(IN pClientID INT)
BEGIN
  SELECT v.* FROM vwpackagemonitoring v JOIN packages p ON p.packageid = v.packageid
  WHERE p.clientid = pClientID AND p.PkgQtyLeft > 0
  ORDER BY v.HouseBillOfLading, v.packageid;
END //
DELIMITER ;
