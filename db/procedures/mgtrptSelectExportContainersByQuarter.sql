DELIMITER //
CREATE PROCEDURE mgtrptSelectExportContainersByQuarter(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- Exports of each quarter in the period.
  -- pQuery 'ETA' counts by arrival date (ETA), any other value by the date the house was delivered (cleared).
  -- Each house bill of lading counts its master's containers: TUEs = 20FT + 2 x 40FT.
  SELECT CONCAT('Q', QUARTER(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))), ' ', YEAR(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)))) QuarterName,
    SUM(m.F40FT) F40FT,
    SUM(m.T20FT) T20FT,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    MAX(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))) DateCleared,
    SUM(m.CarLCL) CARS,
    SUM(m.LCL) LCL,
    MIN(MONTH(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)))) MonthID,
    SUM(m.JobType = 'PICKUP') PickUp,
    SUM(m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AirFreight,
    SUM(m.JobType = 'FREE HAND SHIPMENT') Freehand,
    SUM(m.JobType = 'CONSOLIDATION') ConsoLead
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.Direction = 'Export' AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto
  GROUP BY YEAR(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))), QUARTER(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)))
  ORDER BY MIN(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)));
END //
DELIMITER ;
