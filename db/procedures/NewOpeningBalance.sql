DELIMITER //
CREATE PROCEDURE NewOpeningBalance(IN pTransactionDate DATETIME, IN pQty DECIMAL(16,2), IN puserid INT, IN pStoreID INT, IN pProductItemID INT)
BEGIN
  -- A store's opening balance of an item is a receipt without an order (Orderid 0, SRANo 'OPENING BALANCE'); the running
  -- totals read it as the first stock in. Entering it again replaces the earlier one, and the store's stock moves by the change.
  DECLARE vOld DECIMAL(16,2) DEFAULT 0;
  SELECT IFNULL(SUM(Qty), 0) INTO vOld FROM stockreceipts WHERE Orderid = 0 AND SRANo = 'OPENING BALANCE' AND ProductItemID = pProductItemID AND StoreID = pStoreID;
  DELETE FROM stockreceipts WHERE Orderid = 0 AND SRANo = 'OPENING BALANCE' AND ProductItemID = pProductItemID AND StoreID = pStoreID;
  INSERT INTO stockreceipts (Orderid, ProductItemID, StoreID, Qty, CostPrice, Amount, TransactionDate, Remarks, SRANo, userid)
  SELECT 0, p.ProductItemID, pStoreID, pQty, p.CostPrice, pQty * p.CostPrice, IFNULL(pTransactionDate, NOW()), 'OPENING BALANCE', 'OPENING BALANCE', IFNULL(puserid, 0)
  FROM productitems p WHERE p.ProductItemID = pProductItemID;
  INSERT INTO inventory (ProductItemID, StoreID, Qty, costPrice, LastStockDate)
  SELECT p.ProductItemID, pStoreID, pQty, p.CostPrice, IFNULL(pTransactionDate, NOW()) FROM productitems p WHERE p.ProductItemID = pProductItemID
  ON DUPLICATE KEY UPDATE Qty = inventory.Qty - vOld + pQty;
END //
DELIMITER ;
