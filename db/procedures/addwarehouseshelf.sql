DELIMITER //
CREATE PROCEDURE addwarehouseshelf(IN pShelfCode VARCHAR(50), IN pShelfTypeid INT, IN pShelfStatus VARCHAR(30), IN pShelfTypeQty INT, IN pChargeID INT, IN pChargeDesc VARCHAR(150), IN pTaxable SMALLINT, IN pTaxtableID INT, IN pRate DECIMAL(16,2), IN pCurrencyID INT, IN pUnit VARCHAR(50), IN pWarehouseID INT)
BEGIN
  INSERT INTO warehouseshelves (ShelfCode, ShelfTypeId, ShelfStatus, ShelfTypeQty, ChargeID, ChargeDesc, Taxable, TaxtableID, Rate, CurrencyID, Unit, WarehouseID)
  VALUES (pShelfCode, pShelfTypeid, IFNULL(pShelfStatus, ''), pShelfTypeQty, pChargeID, IFNULL(pChargeDesc, ''), pTaxable, pTaxtableID, pRate, pCurrencyID, IFNULL(pUnit, ''), pWarehouseID);
END //
DELIMITER ;
