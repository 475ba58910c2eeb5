DELIMITER //
CREATE PROCEDURE selectchequenumber()
BEGIN
  SELECT chequenumberid, Number, Bank, norrarixid, paymentid, chequeamount FROM chequenumbers ORDER BY chequenumberid;
END //
DELIMITER ;
