DELIMITER //
-- Shipping Activities, terminal page: a payment of a container deleted.
CREATE PROCEDURE deleteexportpayment(IN ppaymentid INT)
BEGIN
  DELETE FROM exportpayments WHERE PayID = ppaymentid;
END //
DELIMITER ;
