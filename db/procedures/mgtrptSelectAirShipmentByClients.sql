DELIMITER //
CREATE PROCEDURE mgtrptSelectAirShipmentByClients(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- Air shipments (air waybills) of each client in the period: LCL is the number of air waybills.
  -- pQuery 'ETA' counts by arrival date (ETA), any other value by the date the house was delivered (cleared).
  -- Each house bill of lading counts its master's containers: TUEs = 20FT + 2 x 40FT.
  SELECT c.clientname ClientName,
    COUNT(*) LCL,
    SUM(n.NoOfPkgs) NoOfPkgs,
    SUM(m.GrossWeight) GrossWeight
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE (m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto
  GROUP BY c.ClientId, c.clientname
  ORDER BY ClientName;
END //
DELIMITER ;
