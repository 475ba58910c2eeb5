DELIMITER //
-- No debit account (0) means the sale is billed on its invoice; otherwise it was paid into that account.
CREATE PROCEDURE addsale(IN psaleamount DECIMAL(16,2), IN pdatepaid DATE, IN pBillofLading VARCHAR(100), IN puserid INT, IN pInvoiceID INT, IN pDestinationid INT, IN pOriginID INT, IN psaledescription VARCHAR(500), IN pCarNumber VARCHAR(50), IN pchequeNumber VARCHAR(50), IN pbankID INT, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  INSERT INTO sales (saledate, saleamount, BillofLading, userid, InvoiceID, Destinationid, OriginID, saledescription, vehiclenumber, chequeNumber, bankID, paymode, DrAccountID, DrAccountItemID)
  VALUES (IFNULL(pdatepaid, CURDATE()), psaleamount, IFNULL(pBillofLading, ''), puserid, pInvoiceID, pDestinationid, pOriginID, IFNULL(psaledescription, ''), IFNULL(pCarNumber, ''),
    IFNULL(pchequeNumber, ''), pbankID, IF(pDrAccountID = 0, 'Invoice', IF(IFNULL(pchequeNumber, '') <> '', 'Cheque', 'Cash')), pDrAccountID, pDrAccountItemID);
END //
DELIMITER ;
