DELIMITER //
-- Takes back a line payment and its posting.
CREATE PROCEDURE deleteLinefreightpayment(IN pPaymentid INT, IN pfreightID INT, IN pAmount DECIMAL(16,2))
BEGIN
  CALL unpostTransactions(CONCAT('FRPAY-', pPaymentid));
  DELETE FROM freightpayments WHERE paymentid = pPaymentid AND PaymentType = 'LINE';
END //
DELIMITER ;
