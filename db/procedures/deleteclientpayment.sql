DELIMITER //
CREATE PROCEDURE deleteclientpayment(IN ppaymentid INT)
BEGIN
  UPDATE clientinvoices ci INNER JOIN clientpayments p ON p.invoiceid = ci.clientinvoiceid
  SET ci.totalamountpaid = ci.totalamountpaid - p.amountpaid - p.PrevDeposit
  WHERE p.paymentid = ppaymentid;
  DELETE FROM clientpayments WHERE paymentid = ppaymentid;
END //
DELIMITER ;
