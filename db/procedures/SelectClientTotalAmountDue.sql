DELIMITER //
CREATE PROCEDURE SelectClientTotalAmountDue(IN pClientId INT)
BEGIN
  SELECT IFNULL(SUM(invoiceamount - discountamount - totalamountpaid), 0) TotalAmountDue FROM clientinvoices WHERE clientid = pClientId;
END //
DELIMITER ;
