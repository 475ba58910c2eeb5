DELIMITER //
-- The payments made on an export container (Shipping Activities, terminal page).
CREATE PROCEDURE SelectContainerPaymentsMade(IN pContainerID INT)
BEGIN
  SELECT PayID, Payment, ContainerID, Amount, CurrencyID FROM exportpayments WHERE ContainerID = pContainerID ORDER BY DatePaid, PayID;
END //
DELIMITER ;
