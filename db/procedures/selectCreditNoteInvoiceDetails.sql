DELIMITER //
-- The lines of the invoice a credit note is raised against, each with the income account its charge posts to.
CREATE PROCEDURE selectCreditNoteInvoiceDetails(IN pInvoiceNumber VARCHAR(50))
BEGIN
  SELECT d.chargeamount amountpaid, d.chargetax Chargetax, d.chargeid chargeId, IFNULL(ch.chargename, d.DetailDescription) TransactionDescription, d.chargeLevy ChargeLevy,
    IFNULL(ch.accountID, 0) CrAccountID, IFNULL(a.accountName, '') AccountName, IFNULL(a.accountType, '') AccountType, IFNULL(ch.accountItemID, 0) CrAccountItemID,
    ci.clientinvoiceid TransactionNumber
  FROM clientinvoicedetails d
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid
    LEFT JOIN accounts a ON a.accountid = ch.accountID
  WHERE ci.invoicenumber = pInvoiceNumber
  ORDER BY d.invoicedetailid;
END //
DELIMITER ;
