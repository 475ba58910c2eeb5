DELIMITER //
CREATE PROCEDURE mgtrptSelectAllImports(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- Imports of each department and job type in the period.
  -- pQuery 'ETA' counts by arrival date (ETA), any other value by the date the house was delivered (cleared).
  -- Each house bill of lading counts its master's containers: TUEs = 20FT + 2 x 40FT.
  SELECT CONCAT(IFNULL(d.deptname, 'NONE'), ' - ', m.JobType) DeptName,
    SUM(m.F40FT) F40FT,
    SUM(m.T20FT) T20FT,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    MAX(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))) DateCleared,
    SUM(m.CarLCL) CARS,
    SUM(m.LCL) LCL,
    SUM(m.JobType LIKE 'BULK%') Vessel,
    MAX(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered))) JobDate,
    MIN(MONTH(IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)))) MonthId
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN payrolldepts d ON d.deptid = m.DeptID
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.Direction = 'Import' AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto
  GROUP BY m.DeptID, d.deptname, m.JobType
  ORDER BY DeptName;
END //
DELIMITER ;
