DELIMITER //
CREATE PROCEDURE mgtrptSelectContainersByClientsTotal(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- Imports of each client in the period, all kinds of job.
  -- pQuery 'ETA' counts by arrival date (ETA), any other value by the date the house was delivered (cleared).
  -- Each house bill of lading counts its master's containers: TUEs = 20FT + 2 x 40FT.
  SELECT c.clientname ClientName,
    SUM(m.F40FT) F40FT,
    SUM(m.T20FT) T20FT,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    MAX(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))) DateCleared,
    SUM(m.CarLCL) CARS,
    SUM(m.LCL) LCL,
    SUM(m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AirFreight,
    SUM(m.JobType = 'PICKUP') PickUp,
    SUM(m.JobType = 'FREE HAND SHIPMENT') Freehand,
    SUM(m.JobType = 'CONSOLIDATION') ConsoLead,
    SUM(IF(m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL', m.GrossWeight, 0)) AirFreightGrossWeight,
    SUM(n.NoOfPkgs) NoOfPkgs,
    SUM(IF(m.LCL = 1, n.NoOfPkgs, 0)) LCLPackages,
    SUM(IFNULL(n.weight, 0)) Weight,
    SUM(m.GrossWeight) GrossWeight
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.Direction = 'Import' AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto
  GROUP BY c.ClientId, c.clientname
  ORDER BY ClientName;
END //
DELIMITER ;
