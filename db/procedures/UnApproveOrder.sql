DELIMITER //
CREATE PROCEDURE UnApproveOrder(IN pBillID INT, IN pStatusDate DATETIME, IN pOrderStatusRemarks VARCHAR(255))
BEGIN
  UPDATE purchaseorders SET OrderStatus = 'PENDING', StatusDate = IFNULL(pStatusDate, NOW()), OrderStatusRemarks = IFNULL(pOrderStatusRemarks, '')
  WHERE Orderid = pBillID;
END //
DELIMITER ;
