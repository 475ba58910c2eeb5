DELIMITER //
CREATE PROCEDURE selectMasterdiscounts(IN pmasterid INT)
BEGIN
  -- The discounts given on the invoices of one master bill of lading, in total (Info's charges).
  SELECT SUM(d.discountamount) discountamount
  FROM clientdiscounts d JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid
  WHERE i.oceanmasterid = pmasterid;
END //
DELIMITER ;
