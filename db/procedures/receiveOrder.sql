DELIMITER //
CREATE PROCEDURE receiveOrder(IN pOrderID INT, IN pTransactionDate DATETIME, IN pOrderQty DECIMAL(16,2), IN pOrderAmt DECIMAL(16,2), IN pSupplierID INT, IN puserid INT,
  IN pTransactionRemarks VARCHAR(500), IN pReceivedByID INT, IN pStoreID INT, IN pSRANo VARCHAR(100), IN pWaybillNo VARCHAR(100))
BEGIN
  -- the lines follow through receiveOrderDetail; the order keeps the date of its last receipt
  UPDATE purchaseorders SET StatusDate = IFNULL(pTransactionDate, NOW()) WHERE Orderid = pOrderID;
END //
DELIMITER ;
