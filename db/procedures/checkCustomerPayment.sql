DELIMITER //
-- What the client still owes on a house: its invoices less what was paid on them (the delivery order letter and the credit
-- note check it before releasing or crediting).
CREATE PROCEDURE checkCustomerPayment(IN phouseID INT)
BEGIN
  SELECT IFNULL(SUM(invoiceamount - totalamountpaid), 0) amountdue FROM clientinvoices WHERE houseid = phouseID;
END //
DELIMITER ;
