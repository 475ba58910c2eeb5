DELIMITER //
-- Admin / Comm. Invoice: the admin fees paid at origin in the period, which the principal holds for us.
CREATE PROCEDURE selectFreightInvoiceOriginFee(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(SUM(p.amountpaid), 0) origin
  FROM freightprocessingpayments p
  WHERE p.PlacePaid = 'ORIGIN' AND p.datepaid BETWEEN pDateFrom AND pDateTo;
END //
DELIMITER ;
