DELIMITER //
CREATE PROCEDURE requestcompanydepositrefund(IN pdepositpaymentid INT)
BEGIN
  UPDATE companydeposits SET refundrequested = 1 WHERE depositpaymentid = pdepositpaymentid;
END //
DELIMITER ;
