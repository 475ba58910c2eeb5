DELIMITER //
CREATE PROCEDURE checkinvoice_exist(IN pclientid INT, IN phseid INT)
BEGIN
  SELECT invoiceamount, totalamountpaid, invoiceamount - discountamount - totalamountpaid amountdue
  FROM clientinvoices WHERE clientid = pclientid AND houseid = phseid AND invoiceamount > 0;
END //
DELIMITER ;
