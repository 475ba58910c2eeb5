DELIMITER //
-- Admin / Comm. Invoice: the freight and document commission earned on the freights of the period, to invoice the
-- principal.
CREATE PROCEDURE selectFreightInvoiceCommission(IN pDateFrom DATE, IN pDateTo DATE)
BEGIN
  SELECT IFNULL(SUM(f.FreightCommission + f.freightDocumentCommission), 0) origin
  FROM freights f
  WHERE IFNULL(f.FreightDate, DATE(f.freightstamp)) BETWEEN pDateFrom AND pDateTo;
END //
DELIMITER ;
