DELIMITER //
CREATE PROCEDURE deleteOrderDetail(IN pOrderdetailid INT)
BEGIN
  DELETE FROM purchaseorderdetails WHERE Orderdetailid = pOrderdetailid;
END //
DELIMITER ;
