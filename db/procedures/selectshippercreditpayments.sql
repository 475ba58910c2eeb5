DELIMITER //
CREATE PROCEDURE selectshippercreditpayments(IN pshippingagentid INT)
BEGIN
  SELECT creditpaymentid, creditamount, creditdatepaid, shippingagentid, credituserid, creditpaymode FROM shippercreditpayments
  WHERE shippingagentid = pshippingagentid ORDER BY creditdatepaid, creditpaymentid;
END //
DELIMITER ;
