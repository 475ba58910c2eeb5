DELIMITER //
-- A client's deposits.
CREATE PROCEDURE selectclientcreditpayments(IN pclientid INT)
BEGIN
  SELECT creditpaymentid, creditamount, creditdatepaid, clientid, credituserid, creditpaymode
  FROM clientcreditpayments WHERE clientid = pclientid
  ORDER BY creditdatepaid DESC, creditpaymentid DESC;
END //
DELIMITER ;
