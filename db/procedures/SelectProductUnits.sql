DELIMITER //
CREATE PROCEDURE SelectProductUnits()
BEGIN
  SELECT pu.ProductUnitID, pu.ProductId, IFNULL(p.chargename, '') ProductName, IFNULL(p.Qty, 0) ProductQty,
    pu.UnitId, IFNULL(u.chargename, '') ProductUnitName, IFNULL(u.Qty, 0) ProductUnitQty, pu.UnitQty
  FROM productunits pu
    LEFT JOIN productitems p ON p.ProductItemID = pu.ProductId
    LEFT JOIN productitems u ON u.ProductItemID = pu.UnitId
  ORDER BY ProductName;
END //
DELIMITER ;
