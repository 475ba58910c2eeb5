DELIMITER //
CREATE PROCEDURE editMainOrder(IN pOrderID INT, IN pOrderdate DATETIME, IN pDescription VARCHAR(500), IN pOrderInvoiceNumber VARCHAR(50), IN pOrderAmount DECIMAL(16,2),
  IN pSupplierID INT, IN puserid INT, IN pOrderStatus VARCHAR(50), IN pPurchaseOrderType VARCHAR(50), IN pOrderTaxPaid DECIMAL(16,2), IN pTotalLevy DECIMAL(16,2),
  IN pTotalDiscount DECIMAL(16,2))
BEGIN
  UPDATE purchaseorders SET Orderdate = IFNULL(pOrderdate, Orderdate), OrderDescription = IFNULL(pDescription, ''), Orderinvoicenumber = IFNULL(pOrderInvoiceNumber, ''),
    Orderamount = IFNULL(pOrderAmount, 0), SupplierID = IFNULL(pSupplierID, 0), userid = IFNULL(puserid, 0), OrderStatus = IFNULL(pOrderStatus, 'PENDING'),
    PurchaseOrderType = IFNULL(pPurchaseOrderType, ''), OrderTaxPaid = IFNULL(pOrderTaxPaid, 0), TotalLevy = IFNULL(pTotalLevy, 0),
    TotalDiscount = IFNULL(pTotalDiscount, 0)
  WHERE Orderid = pOrderID;
END //
DELIMITER ;
