DELIMITER //
-- Takes back a freight payment: a receipt's amount leaves its invoice's paid total, and its posting is undone.
CREATE PROCEDURE deletefreightpayment(IN pPayID INT)
BEGIN
  UPDATE freightinvoices fi JOIN freightpayments p ON p.invoiceid = fi.freightinvoiceid AND p.PaymentType = 'RECEIPT'
    SET fi.totalamountpaid = fi.totalamountpaid - p.amountpaid, fi.invoicestatus = IF(fi.totalamountpaid <= 0, 'UNPAID', 'PART PAID')
  WHERE p.paymentid = pPayID;
  CALL unpostTransactions(CONCAT('FRPAY-', pPayID));
  DELETE FROM freightpayments WHERE paymentid = pPayID;
END //
DELIMITER ;
