DELIMITER //
-- What is owed to the lines: every freight's line share less the LINE payments.
CREATE PROCEDURE freightLineLiability(OUT totalFreightLiability DECIMAL(16,2))
BEGIN
  SELECT IFNULL(SUM(f.LineFreight), 0) - IFNULL((SELECT SUM(amountpaid) FROM freightpayments WHERE PaymentType = 'LINE'), 0) INTO totalFreightLiability
  FROM freights f;
END //
DELIMITER ;
