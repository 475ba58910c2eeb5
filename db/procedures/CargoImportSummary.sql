DELIMITER //
CREATE PROCEDURE CargoImportSummary(OUT idfpending DECIMAL(18,0), OUT fcvrissued DECIMAL(18,0), OUT compliance DECIMAL(18,0), OUT exam DECIMAL(18,0),
  OUT released DECIMAL(18,0), OUT readyforbill DECIMAL(18,0), OUT delivered DECIMAL(18,0), OUT boe DECIMAL(18,0))
BEGIN
  -- Counts of the import house BLs at each clearing step, for the start page.
  SELECT COUNT(*) INTO idfpending FROM norrarix n INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    WHERE m.Direction = 'Import' AND i.idfdatesubmitted IS NULL;
  SELECT COUNT(*) INTO fcvrissued FROM trackingfcvr WHERE dateissued IS NOT NULL AND datereceived IS NULL;
  SELECT COUNT(*) INTO compliance FROM trackingcompliance WHERE deliveryallowed = 0;
  SELECT COUNT(*) INTO exam FROM trackingcompliance WHERE deliveryallowed = 0 AND scan <> 0;
  SELECT COUNT(*) INTO released FROM trackingrelease WHERE releasedate IS NOT NULL AND delivered = 0;
  SELECT COUNT(*) INTO readyforbill FROM trackingrelease WHERE ReadyForBilling = 1 AND Billed = 0;
  SELECT COUNT(*) INTO delivered FROM trackingrelease WHERE delivered = 1
    AND YEAR(datedelivered) = YEAR(CURDATE()) AND MONTH(datedelivered) = MONTH(CURDATE());
  SELECT COUNT(*) INTO boe FROM trackingboe WHERE dateendorsed IS NOT NULL AND datedutypaid IS NULL;
END //
DELIMITER ;
