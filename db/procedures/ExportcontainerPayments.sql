DELIMITER //
-- Shipping Activities, terminal page: a payment made on an export container (its name and amount, in the currency given).
-- The other caller (trackingcontainerexport.ExportcontainerPayments) passes no amount, currency or user and cannot be served.
CREATE PROCEDURE ExportcontainerPayments(IN pContainerID INT, IN pNorrarixid INT, IN pPayment VARCHAR(150), IN pAmount DECIMAL(16,2), IN pCurrencyID INT, IN pUserID INT)
BEGIN
  INSERT INTO exportpayments (ContainerID, NorrarixID, Payment, Amount, CurrencyID, UserID)
  VALUES (pContainerID, IFNULL(pNorrarixid, 0), IFNULL(pPayment, ''), IFNULL(pAmount, 0), IFNULL(pCurrencyID, 0), IFNULL(pUserID, 0));
END //
DELIMITER ;
