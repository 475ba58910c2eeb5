DELIMITER //
CREATE PROCEDURE addOrder(IN pSupplierID INT, IN puserid INT, IN pInvoicenumber VARCHAR(50), IN pbillDate DATETIME, IN pRequestID INT, OUT pOrderID INT, OUT pOrderNumber VARCHAR(50))
BEGIN
  INSERT INTO purchaseorders (SupplierID, userid, Orderinvoicenumber, Orderdate, RequestID)
  VALUES (IFNULL(pSupplierID, 0), IFNULL(puserid, 0), IFNULL(pInvoicenumber, ''), IFNULL(pbillDate, NOW()), IFNULL(pRequestID, 0));
  SET pOrderID = LAST_INSERT_ID();
  -- an order without a number gets the next P.O. number from its id
  SET pOrderNumber = IF(IFNULL(pInvoicenumber, '') = '', CONCAT('PO', LPAD(pOrderID, 5, '0')), pInvoicenumber);
  UPDATE purchaseorders SET Orderinvoicenumber = pOrderNumber WHERE Orderid = pOrderID;
END //
DELIMITER ;
