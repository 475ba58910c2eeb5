DELIMITER //
-- Sets the credit left on the master after a payment used it (AcceptShiperPayment). shipperrefundpayment.vb calls it
-- with pshippingagentid instead of pmasterid, from no screen.
CREATE PROCEDURE editshippingagentcredit(IN pmasterid INT, IN pcredit DECIMAL(16,2))
BEGIN
  UPDATE shippercredits SET credit = IFNULL(pcredit, 0) WHERE masterid = pmasterid;
END //
DELIMITER ;
