DELIMITER //
CREATE PROCEDURE editwarehouseshelf(IN pShelfID INT, IN pShelfCode VARCHAR(50), IN pShelfTypeid INT, IN pShelfStatus VARCHAR(30), IN pShelfTypeQty INT, IN pChargeID INT, IN pChargeDesc VARCHAR(150), IN pTaxable SMALLINT, IN pTaxtableID INT, IN pRate DECIMAL(16,2), IN pCurrencyID INT, IN pUnit VARCHAR(50), IN pWarehouseID INT)
BEGIN
  UPDATE warehouseshelves SET ShelfCode = pShelfCode, ShelfTypeId = pShelfTypeid, ShelfStatus = IFNULL(pShelfStatus, ''), ShelfTypeQty = pShelfTypeQty,
    ChargeID = pChargeID, ChargeDesc = IFNULL(pChargeDesc, ''), Taxable = pTaxable, TaxtableID = pTaxtableID, Rate = pRate, CurrencyID = pCurrencyID,
    Unit = IFNULL(pUnit, ''), WarehouseID = pWarehouseID
  WHERE ShelfID = pShelfID;
END //
DELIMITER ;
