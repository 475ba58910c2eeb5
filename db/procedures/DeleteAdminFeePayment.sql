DELIMITER //
-- Takes back an admin fee payment and its posting.
CREATE PROCEDURE DeleteAdminFeePayment(IN pPayID INT)
BEGIN
  CALL unpostTransactions(CONCAT('FRFEE-', pPayID));
  DELETE FROM freightprocessingpayments WHERE processID = pPayID;
END //
DELIMITER ;
