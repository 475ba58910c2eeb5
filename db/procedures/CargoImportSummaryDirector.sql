DELIMITER //
CREATE PROCEDURE CargoImportSummaryDirector(OUT pending DECIMAL(18,0), OUT received DECIMAL(18,0), OUT cont20Received DECIMAL(18,0), OUT cont40Received DECIMAL(18,0),
  OUT terminal DECIMAL(18,0), OUT delivered DECIMAL(18,0), OUT partCont DECIMAL(18,0), OUT awbreceived DECIMAL(18,0))
BEGIN
  -- The director's import counts: house BLs not yet delivered, then the masters and containers received this month.
  SELECT COUNT(*) INTO pending FROM norrarix n INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
    WHERE m.Direction = 'Import' AND IFNULL(r.delivered, 0) = 0;
  SELECT COUNT(*), IFNULL(SUM(T20FT), 0), IFNULL(SUM(F40FT), 0), IFNULL(SUM(LCL), 0), IFNULL(SUM(AirFreight), 0)
    INTO received, cont20Received, cont40Received, partCont, awbreceived
    FROM oceanmasters WHERE Direction = 'Import' AND YEAR(ETA) = YEAR(CURDATE()) AND MONTH(ETA) = MONTH(CURDATE());
  SELECT IFNULL(SUM(ContainersLeft), 0) INTO terminal FROM oceanmasters WHERE Direction = 'Import' AND Status = 'Discharged';
  SELECT COUNT(*) INTO delivered FROM trackingrelease WHERE delivered = 1
    AND YEAR(datedelivered) = YEAR(CURDATE()) AND MONTH(datedelivered) = MONTH(CURDATE());
END //
DELIMITER ;
