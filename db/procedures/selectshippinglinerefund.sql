DELIMITER //
-- The refund records of the container deposits the company paid to shipping lines in the period: each deposit with
-- whether its refund was requested and whether it was refunded.
CREATE PROCEDURE selectshippinglinerefund(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(s.shippinglinename, '') shippinglinename, d.amountpaid depositamount, IFNULL(d.paymentmode, '') depositpaymode, d.datepaid depositdatepaid, IFNULL(u.fullname, '') fullname,
    IFNULL(d.chequenumber, '') depositchequenumber, d.AccountName depositaccount, CAST(d.depositpaymentid AS CHAR) banktransid, d.billoflading depositbilloflading,
    IF(d.refunded, 'Yes', 'No') Refunded, IF(d.refundrequested, 'Yes', 'No') RefundRequested
  FROM companydeposits d LEFT JOIN shippinglines s ON s.shippinglineid = d.vendorid LEFT JOIN users u ON u.userid = d.userid
  WHERE d.vendortype = 's' AND DATE(d.datepaid) BETWEEN pdatefrom AND pdateto
  ORDER BY d.datepaid, d.depositpaymentid;
END //
DELIMITER ;
