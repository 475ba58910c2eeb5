DELIMITER //
CREATE PROCEDURE addmasterexpensesdetailQty(IN pchargeid INT, IN pchargeamount DECIMAL(16,2), IN pinvoiceid INT, IN phseid INT, IN puserid INT, IN pinvoiceDate DATETIME,
  IN pBL VARCHAR(100), IN pinvoicenumber VARCHAR(100), IN pRecipientID INT, IN pDescription VARCHAR(500), IN pDate DATETIME,
  IN pQty DECIMAL(16,3), IN pRate DECIMAL(16,2), IN pQtyCharge TINYINT(1), IN pExchRate DECIMAL(16,6))
BEGIN
  INSERT INTO masterexpensesdetails (masterinvoiceid, masterchargeid, masterchargeamount, houseid, userid, invoicedate, BillOfLading, invoicenumber, RecipientID, Description,
    ExpenseDate, Qty, Rate, QtyCharge, ExchRate)
  VALUES (pinvoiceid, pchargeid, IFNULL(pchargeamount, 0), IFNULL(phseid, 0), IFNULL(puserid, 0), DATE(pinvoiceDate), IFNULL(pBL, ''), IFNULL(pinvoicenumber, ''),
    IFNULL(pRecipientID, 0), IFNULL(pDescription, ''), DATE(pDate), IFNULL(pQty, 1), IFNULL(pRate, 0), IFNULL(pQtyCharge, 0), IFNULL(pExchRate, 1));
END //
DELIMITER ;
