DELIMITER //
CREATE PROCEDURE checkshipperinvoice_exist(IN pshipperid INT, IN pmasterid INT)
BEGIN
  SELECT invoiceamount, totalamountpaid, invoiceamount - totalamountpaid amountdue FROM shipperinvoices
  WHERE shipperid = pshipperid AND oceanmasterid = pmasterid;
END //
DELIMITER ;
