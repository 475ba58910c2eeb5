DELIMITER //
CREATE PROCEDURE editclientpaymentmadeDate(IN ppaymentid INT, IN pdatepaid DATETIME)
BEGIN
  UPDATE clientpayments SET DatePaid = pdatepaid WHERE paymentid = ppaymentid;
END //
DELIMITER ;
