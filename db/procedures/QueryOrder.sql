DELIMITER //
CREATE PROCEDURE QueryOrder(IN pBillID INT, IN pStatusDate DATETIME, IN pOrderStatusRemarks VARCHAR(255))
BEGIN
  UPDATE purchaseorders SET OrderStatus = 'QUERIED', StatusDate = IFNULL(pStatusDate, NOW()), OrderStatusRemarks = IFNULL(pOrderStatusRemarks, '')
  WHERE Orderid = pBillID;
END //
DELIMITER ;
