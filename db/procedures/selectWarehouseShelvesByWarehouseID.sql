DELIMITER //
CREATE PROCEDURE selectWarehouseShelvesByWarehouseID(IN pWarehouseID INT)
BEGIN
  SELECT s.ShelfID, s.ShelfCode, s.ShelfTypeId, IFNULL(t.ShelfType, '') ShelfType, IFNULL(t.Unit, '') Unit, IFNULL(t.CostPerUnit, 0) CostPerUnit,
    s.ShelfStatus, s.ChargeID, IFNULL(c.chargename, s.ChargeDesc) Chargename, IFNULL(c.chargetype, 'c') ChargeType, s.Taxable taxable, s.Rate,
    s.CurrencyID freightcurrencyid, IFNULL(fc.currencysymbol, '') Currencysymbol, s.TaxtableID, s.Unit UnitMeasure, s.ShelfTypeQty,
    s.WarehouseID, IFNULL(w.warehousename, '') WarehouseName
  FROM warehouseshelves s
    LEFT JOIN warehouseshelftypes t ON t.ShelfTypeID = s.ShelfTypeId
    LEFT JOIN charges c ON c.chargeid = s.ChargeID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = s.CurrencyID
    LEFT JOIN warehouses w ON w.warehouseid = s.WarehouseID
  WHERE s.WarehouseID = pWarehouseID
  ORDER BY s.ShelfCode;
END //
DELIMITER ;
