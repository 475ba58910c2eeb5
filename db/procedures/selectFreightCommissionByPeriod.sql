DELIMITER //
-- The freight commission of the freights dated in the period, by month.
CREATE PROCEDURE selectFreightCommissionByPeriod(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT MIN(IFNULL(f.FreightDate, DATE(f.freightstamp))) datepaid, SUM(f.FreightCommission) CommisionAmount
  FROM freights f
  WHERE IFNULL(f.FreightDate, DATE(f.freightstamp)) BETWEEN pdatefrom AND pdateto
  GROUP BY YEAR(IFNULL(f.FreightDate, f.freightstamp)), MONTH(IFNULL(f.FreightDate, f.freightstamp))
  ORDER BY datepaid;
END //
DELIMITER ;
