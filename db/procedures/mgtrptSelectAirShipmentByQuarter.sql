DELIMITER //
CREATE PROCEDURE mgtrptSelectAirShipmentByQuarter(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- Air shipments of each quarter in the period: LCL is the number of air waybills.
  -- pQuery 'ETA' counts by arrival date (ETA), any other value by the date the house was delivered (cleared).
  -- Each house bill of lading counts its master's containers: TUEs = 20FT + 2 x 40FT.
  SELECT CONCAT('Q', QUARTER(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))), ' ', YEAR(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)))) QuarterName,
    COUNT(*) LCL,
    SUM(n.NoOfPkgs) NoOfPkgs,
    SUM(m.GrossWeight) GrossWeight
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE (m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto
  GROUP BY YEAR(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))), QUARTER(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)))
  ORDER BY MIN(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)));
END //
DELIMITER ;
