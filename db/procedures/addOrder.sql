DELIMITER //
CREATE PROCEDURE addOrder(IN pSupplierID INT, IN puserid INT, IN pInvoicenumber VARCHAR(50), IN pbillDate DATETIME, IN pRequestID INT, OUT pOrderID INT, OUT pOrderNumber VARCHAR(50))
BEGIN
  -- no screen picks an order's currency: an order is in the default (local) currency set under Manage Currency,
  -- the currency its printed copy shows
  INSERT INTO purchaseorders (SupplierID, userid, Orderinvoicenumber, Orderdate, RequestID, currencyid)
  VALUES (IFNULL(pSupplierID, 0), IFNULL(puserid, 0), IFNULL(pInvoicenumber, ''), IFNULL(pbillDate, NOW()), IFNULL(pRequestID, 0),
    IFNULL((SELECT currencyid FROM currency LIMIT 1), 0));
  SET pOrderID = LAST_INSERT_ID();
  -- an order without a number gets the next P.O. number from its id
  SET pOrderNumber = IF(IFNULL(pInvoicenumber, '') = '', CONCAT('PO', LPAD(pOrderID, 5, '0')), pInvoicenumber);
  UPDATE purchaseorders SET Orderinvoicenumber = pOrderNumber WHERE Orderid = pOrderID;
END //
DELIMITER ;
