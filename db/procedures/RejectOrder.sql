DELIMITER //
-- itemrequest.RejectOrder passes pItemRequestID, pDispatchDate and pRequestStatusRemarks: no screen reaches it, and it cannot be served here.
CREATE PROCEDURE RejectOrder(IN pBillID INT, IN pStatusDate DATETIME, IN pOrderStatusRemarks VARCHAR(255))
BEGIN
  UPDATE purchaseorders SET OrderStatus = 'REJECTED', StatusDate = IFNULL(pStatusDate, NOW()), OrderStatusRemarks = IFNULL(pOrderStatusRemarks, '')
  WHERE Orderid = pBillID;
END //
DELIMITER ;
