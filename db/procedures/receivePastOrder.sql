DELIMITER //
-- Receive Past Order: an approved order whose goods came in before it was entered is marked received on the date
-- given, each line in full, and leaves the orders to receive. No store or SRA number is given, so no stock moves;
-- the amount and supplier sent are the order's own.
CREATE PROCEDURE receivePastOrder(IN pOrderID INT, IN pTransactionDate DATETIME, IN pOrderAmt DECIMAL(16,2), IN pSupplierID INT, IN puserid INT)
BEGIN
  UPDATE purchaseorderdetails SET QtyReceived = OrderQty WHERE Orderid = pOrderID;
  UPDATE purchaseorders SET OrderStatus = 'RECEIVED', StatusDate = IFNULL(pTransactionDate, NOW()) WHERE Orderid = pOrderID;
END //
DELIMITER ;
