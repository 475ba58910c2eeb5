DELIMITER //
CREATE PROCEDURE mgtrptSelectVesselByClients(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- Bulk / vessel imports of each client in the period.
  -- pQuery 'ETA' counts by arrival date (ETA), any other value by the date the house was delivered (cleared).
  -- Each house bill of lading counts its master's containers: TUEs = 20FT + 2 x 40FT.
  SELECT c.clientname ClientName,
    SUM(m.GrossWeight) GrossWeight,
    COUNT(DISTINCT m.oceanmasterid) Vessel
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.Direction = 'Import' AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto AND m.JobType LIKE 'BULK%'
  GROUP BY c.ClientId, c.clientname
  ORDER BY ClientName;
END //
DELIMITER ;
