DELIMITER //
CREATE PROCEDURE addmasterexpensesdetail(IN pchargeid INT, IN pchargeamount DECIMAL(16,2), IN pinvoiceid INT, IN phseid INT, IN puserid INT, IN pinvoiceDate DATETIME,
  IN pBL VARCHAR(100), IN pinvoicenumber VARCHAR(100), IN pRecipientID INT, IN pDescription VARCHAR(500), IN pDate DATETIME)
BEGIN
  INSERT INTO masterexpensesdetails (masterinvoiceid, masterchargeid, masterchargeamount, houseid, userid, invoicedate, BillOfLading, invoicenumber, RecipientID, Description,
    ExpenseDate, Rate)
  VALUES (pinvoiceid, pchargeid, IFNULL(pchargeamount, 0), IFNULL(phseid, 0), IFNULL(puserid, 0), DATE(pinvoiceDate), IFNULL(pBL, ''), IFNULL(pinvoicenumber, ''),
    IFNULL(pRecipientID, 0), IFNULL(pDescription, ''), DATE(pDate), IFNULL(pchargeamount, 0));
END //
DELIMITER ;
