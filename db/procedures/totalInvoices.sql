DELIMITER //
CREATE PROCEDURE totalInvoices(IN pmasterid INT)
BEGIN
  SELECT COUNT(*) houseinvoices, IFNULL(SUM(ci.invoiceamount), 0) invoiceamount,
    IFNULL(SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid), 0) amountdue, IFNULL(SUM(ci.totaltax), 0) totaltax
  FROM clientinvoices ci
  WHERE ci.oceanmasterid = pmasterid;
END //
DELIMITER ;
