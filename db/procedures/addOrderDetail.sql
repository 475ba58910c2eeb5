DELIMITER //
CREATE PROCEDURE addOrderDetail(IN pchargeID INT, IN pchargeamount DECIMAL(16,2), IN pOrderID INT, IN pOrderDetailID INT, IN pNeededByDate DATETIME, IN pStatus VARCHAR(50),
  IN pQty DECIMAL(16,2), IN pCostPrice DECIMAL(16,2))
BEGIN
  -- a line already saved (its id given) is updated, a new one inserted
  IF IFNULL(pOrderDetailID, 0) <> 0 AND EXISTS (SELECT 1 FROM purchaseorderdetails WHERE Orderdetailid = pOrderDetailID) THEN
    UPDATE purchaseorderdetails SET productitemid = IFNULL(pchargeID, 0), chargeamount = IFNULL(pchargeamount, 0), NeededByDate = DATE(pNeededByDate),
      ItemStatus = IFNULL(pStatus, ''), OrderQty = IFNULL(pQty, 0), OrderCostPrice = IFNULL(pCostPrice, 0)
    WHERE Orderdetailid = pOrderDetailID;
  ELSE
    INSERT INTO purchaseorderdetails (Orderid, productitemid, chargeamount, NeededByDate, ItemStatus, OrderQty, OrderCostPrice)
    VALUES (pOrderID, IFNULL(pchargeID, 0), IFNULL(pchargeamount, 0), DATE(pNeededByDate), IFNULL(pStatus, ''), IFNULL(pQty, 0), IFNULL(pCostPrice, 0));
  END IF;
END //
DELIMITER ;
