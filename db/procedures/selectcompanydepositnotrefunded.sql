DELIMITER //
CREATE PROCEDURE selectcompanydepositnotrefunded()
BEGIN
  SELECT depositpaymentid, amountpaid, datepaid, userid, paymentmode, chequenumber, vendortype, vendorid, billoflading, refundduedate,
    refundrequested, refunded, refundapproved, refundamount, refundchequenumber, consigneepaid
  FROM companydeposits
  WHERE refunded = 0
  ORDER BY refundduedate;
END //
DELIMITER ;
