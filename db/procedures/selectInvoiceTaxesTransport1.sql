DELIMITER //
-- Transport invoice preview: the taxes charged on a transport invoice (a client invoice, so kept in clientinvoicetaxes as on any
-- invoice).
CREATE PROCEDURE selectInvoiceTaxesTransport1(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(t.taxname, '') TaxName, it.taxAmount, IFNULL(tt.TaxTableName, '') taxTableName
  FROM clientinvoicetaxes it
    LEFT JOIN taxes t ON t.taxid = it.taxid
    LEFT JOIN taxtables tt ON tt.TaxTableID = it.TaxTableID
  WHERE it.invoiceid = pinvoiceid AND it.Levy = 0;
END //
DELIMITER ;
