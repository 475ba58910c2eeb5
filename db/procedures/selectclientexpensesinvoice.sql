DELIMITER //
-- What the clients of a master's house BLs are invoiced (their invoice lines), set against the master's expenses on the
-- container deposit screen.
CREATE PROCEDURE selectclientexpensesinvoice(IN pmasterid INT)
BEGIN
  SELECT SUM(d.chargeamount) clientexpenses
  FROM clientinvoicedetails d
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    INNER JOIN norrarix n ON n.norrarixid = ci.houseid
  WHERE n.oceanmasterid = pmasterid;
END //
DELIMITER ;
