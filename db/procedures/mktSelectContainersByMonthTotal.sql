DELIMITER //
CREATE PROCEDURE mktSelectContainersByMonthTotal(IN pdatefrom DATE, IN pdateto DATE, IN pDeptID INT)
BEGIN
  -- All clients by month, with the old clients' share in the Old columns: BLs that the department (pDeptID) entered in the period, counted by entry date; TUEs = 20FT + 2 x 40FT.
  -- A new client is one whose first BL was entered in the period, an old (existing business) client one with BLs before it.
  SELECT 'ALL CLIENTS' ClientName,
    SUM(m.F40FT) F40FT,
    SUM(m.T20FT) T20FT,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    MONTHNAME(DATE(m.masterStamp)) MonthCleared,
    SUM(m.CarLCL) CARS,
    SUM(m.LCL) LCL,
    SUM(m.JobType LIKE 'BULK%') Vessel,
    SUM(m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AirFreight,
    SUM(m.JobType = 'PICKUP') PickUp,
    SUM(IF((SELECT MIN(DATE(m2.masterStamp)) FROM norrarix n2 INNER JOIN oceanmasters m2 ON m2.oceanmasterid = n2.oceanmasterid WHERE n2.clientid = c.ClientId AND m2.EstimateBL = 0) < pdatefrom, m.T20FT + 2 * m.F40FT, 0)) OldTUEs,
    SUM(IF((SELECT MIN(DATE(m2.masterStamp)) FROM norrarix n2 INNER JOIN oceanmasters m2 ON m2.oceanmasterid = n2.oceanmasterid WHERE n2.clientid = c.ClientId AND m2.EstimateBL = 0) < pdatefrom, m.F40FT, 0)) OldF40FT,
    SUM(IF((SELECT MIN(DATE(m2.masterStamp)) FROM norrarix n2 INNER JOIN oceanmasters m2 ON m2.oceanmasterid = n2.oceanmasterid WHERE n2.clientid = c.ClientId AND m2.EstimateBL = 0) < pdatefrom, m.T20FT, 0)) OldT20FT,
    SUM(IF((SELECT MIN(DATE(m2.masterStamp)) FROM norrarix n2 INNER JOIN oceanmasters m2 ON m2.oceanmasterid = n2.oceanmasterid WHERE n2.clientid = c.ClientId AND m2.EstimateBL = 0) < pdatefrom, m.CarLCL, 0)) OldCARS,
    SUM(IF((SELECT MIN(DATE(m2.masterStamp)) FROM norrarix n2 INNER JOIN oceanmasters m2 ON m2.oceanmasterid = n2.oceanmasterid WHERE n2.clientid = c.ClientId AND m2.EstimateBL = 0) < pdatefrom, m.LCL, 0)) OldLCL,
    MONTH(DATE(m.masterStamp)) MonthID
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
  WHERE m.DeptID = pDeptID AND m.EstimateBL = 0 AND DATE(m.masterStamp) BETWEEN pdatefrom AND pdateto
  GROUP BY YEAR(DATE(m.masterStamp)), MONTH(DATE(m.masterStamp)), MONTHNAME(DATE(m.masterStamp))
  ORDER BY MIN(DATE(m.masterStamp));
END //
DELIMITER ;
