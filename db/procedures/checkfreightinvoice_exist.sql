DELIMITER //
-- One row of totals when the client already has a freight invoice on the house, none otherwise.
CREATE PROCEDURE checkfreightinvoice_exist(IN pclientid INT, IN phseid INT)
BEGIN
  SELECT SUM(invoiceamount) invoiceamount, SUM(totalamountpaid) totalamountpaid, SUM(invoiceamount - totalamountpaid) amountdue
  FROM freightinvoices
  WHERE clientid = pclientid AND houseid = phseid
  GROUP BY houseid;
END //
DELIMITER ;
