DELIMITER //
CREATE PROCEDURE mgtrptSelectConsolShipmentByJobType(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- Consolidation houses of the period by their container status.
  -- pQuery 'ETA' counts by arrival date (ETA), any other value by the date the house was delivered (cleared).
  -- Each house bill of lading counts its master's containers: TUEs = 20FT + 2 x 40FT.
  SELECT MAX(n.ContainerStatus) ContainerStatus,
    SUM(m.T20FT) T20FT,
    SUM(m.F40FT) F40FT,
    COUNT(*) DataColumn4
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.JobType = 'CONSOLIDATION' AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto
  GROUP BY n.ContainerStatus
  ORDER BY ContainerStatus;
END //
DELIMITER ;
