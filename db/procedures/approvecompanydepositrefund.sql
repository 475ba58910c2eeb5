DELIMITER //
CREATE PROCEDURE approvecompanydepositrefund(IN pdepositpaymentid INT)
BEGIN
  UPDATE companydeposits SET refundapproved = 1 WHERE depositpaymentid = pdepositpaymentid;
END //
DELIMITER ;
