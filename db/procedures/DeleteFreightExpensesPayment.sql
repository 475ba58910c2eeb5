DELIMITER //
-- Takes back office spending of freight money and its posting.
CREATE PROCEDURE DeleteFreightExpensesPayment(IN pPayID INT)
BEGIN
  CALL unpostTransactions(CONCAT('FRPAY-', pPayID));
  DELETE FROM freightpayments WHERE paymentid = pPayID AND PaymentType = 'EXPENSE';
END //
DELIMITER ;
