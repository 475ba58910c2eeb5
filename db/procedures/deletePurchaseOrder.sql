DELIMITER //
CREATE PROCEDURE deletePurchaseOrder(IN pOrderid INT)
BEGIN
  DELETE FROM purchaseorderdetails WHERE Orderid = pOrderid;
  DELETE FROM purchaseorders WHERE Orderid = pOrderid;
END //
DELIMITER ;
