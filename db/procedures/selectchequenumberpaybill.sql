DELIMITER //
CREATE PROCEDURE selectchequenumberpaybill()
BEGIN
  SELECT chequenumberid, Number, Bank, oceanmasterid, billpaymentid, chequeamount FROM chequenumbers WHERE billpaymentid <> 0 ORDER BY chequenumberid;
END //
DELIMITER ;
