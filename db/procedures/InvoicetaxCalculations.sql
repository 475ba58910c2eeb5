DELIMITER //
CREATE PROCEDURE InvoicetaxCalculations(IN pinvoiceid INT)
BEGIN
  SELECT IFNULL(t.taxname, '') taxname, IFNULL(t.taxrate, 0) taxrate, it.taxAmount tax
  FROM clientinvoicetaxes it LEFT JOIN taxes t ON t.taxid = it.taxid
  WHERE it.invoiceid = pinvoiceid AND it.Levy = 0;
END //
DELIMITER ;
