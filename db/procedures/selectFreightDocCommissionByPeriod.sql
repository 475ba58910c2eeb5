DELIMITER //
-- The document commission of the freights dated in the period (of the currency given, all when 0), by month.
CREATE PROCEDURE selectFreightDocCommissionByPeriod(IN pdatefrom DATE, IN pdateto DATE, IN pCurrencyID INT)
BEGIN
  SELECT MIN(IFNULL(f.FreightDate, DATE(f.freightstamp))) datepaid, SUM(f.freightDocumentCommission) CommisionAmount
  FROM freights f
  WHERE IFNULL(f.FreightDate, DATE(f.freightstamp)) BETWEEN pdatefrom AND pdateto AND (IFNULL(pCurrencyID, 0) = 0 OR f.FreightCurrencyid = pCurrencyID)
  GROUP BY YEAR(IFNULL(f.FreightDate, f.freightstamp)), MONTH(IFNULL(f.FreightDate, f.freightstamp))
  ORDER BY datepaid;
END //
DELIMITER ;
