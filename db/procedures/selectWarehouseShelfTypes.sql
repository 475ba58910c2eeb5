DELIMITER //
CREATE PROCEDURE selectWarehouseShelfTypes()
BEGIN
  SELECT t.ShelfTypeID, t.ShelfType, t.Unit, t.CostPerUnit, t.ChargeID, IFNULL(c.chargename, '') Chargename, IFNULL(c.chargetype, '') CType
  FROM warehouseshelftypes t LEFT JOIN charges c ON c.chargeid = t.ChargeID
  ORDER BY t.ShelfType;
END //
DELIMITER ;
