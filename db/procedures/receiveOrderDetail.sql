DELIMITER //
CREATE PROCEDURE receiveOrderDetail(IN pOrderID INT, IN pTransactionDate DATETIME, IN pOrderQty DECIMAL(16,2), IN pOrderCostPrice DECIMAL(16,2), IN pOrderAmt DECIMAL(16,2),
  IN pSupplierID INT, IN puserid INT, IN pTransactionRemarks VARCHAR(500), IN pWayBillNo VARCHAR(100), IN pReceivedByID INT, IN pStoreID INT, IN pOrderDetailID INT,
  IN pSRANo VARCHAR(100), IN pChargeID INT, IN pWar VARCHAR(100))
BEGIN
  INSERT INTO stockreceipts (Orderid, Orderdetailid, ProductItemID, StoreID, Qty, CostPrice, Amount, SupplierID, TransactionDate, Remarks, WaybillNo, SRANo, ReceivedByID, War, userid)
  VALUES (pOrderID, pOrderDetailID, pChargeID, IFNULL(pStoreID, 0), IFNULL(pOrderQty, 0), IFNULL(pOrderCostPrice, 0), IFNULL(pOrderQty, 0) * IFNULL(pOrderCostPrice, 0),
    IFNULL(pSupplierID, 0), IFNULL(pTransactionDate, NOW()), IFNULL(pTransactionRemarks, ''), IFNULL(pWayBillNo, ''), IFNULL(pSRANo, ''), IFNULL(pReceivedByID, 0),
    IFNULL(pWar, ''), IFNULL(puserid, 0));
  UPDATE purchaseorderdetails SET QtyReceived = QtyReceived + IFNULL(pOrderQty, 0) WHERE Orderdetailid = pOrderDetailID;
  INSERT INTO inventory (ProductItemID, StoreID, Qty, costPrice, SupplierID, LastStockDate)
  VALUES (pChargeID, IFNULL(pStoreID, 0), IFNULL(pOrderQty, 0), IFNULL(pOrderCostPrice, 0), IFNULL(pSupplierID, 0), IFNULL(pTransactionDate, NOW()))
  ON DUPLICATE KEY UPDATE Qty = Qty + IFNULL(pOrderQty, 0), costPrice = IFNULL(pOrderCostPrice, costPrice), SupplierID = IFNULL(pSupplierID, SupplierID),
    LastStockDate = IFNULL(pTransactionDate, NOW());
  -- an order whose lines are all in leaves the list of orders to receive
  IF NOT EXISTS (SELECT 1 FROM purchaseorderdetails WHERE Orderid = pOrderID AND QtyReceived < OrderQty) THEN
    UPDATE purchaseorders SET OrderStatus = 'RECEIVED' WHERE Orderid = pOrderID;
  END IF;
END //
DELIMITER ;
