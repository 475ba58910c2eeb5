DELIMITER //
CREATE PROCEDURE selectcompanydepositnotrefundedbydate(IN pdatefrom DATETIME, IN pdateto DATETIME)
BEGIN
  SELECT depositpaymentid, amountpaid, datepaid, userid, paymentmode, chequenumber, vendortype, vendorid, billoflading, refundduedate,
    refundrequested, refunded, refundapproved, refundamount, refundchequenumber, consigneepaid
  FROM companydeposits
  WHERE refunded = 0 AND DATE(datepaid) BETWEEN DATE(pdatefrom) AND DATE(pdateto)
  ORDER BY refundduedate;
END //
DELIMITER ;
