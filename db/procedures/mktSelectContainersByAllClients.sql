DELIMITER //
CREATE PROCEDURE mktSelectContainersByAllClients(IN pdatefrom DATE, IN pdateto DATE, IN pDeptID INT)
BEGIN
  -- Each new client: BLs that the department (pDeptID) entered in the period, counted by entry date; TUEs = 20FT + 2 x 40FT.
  -- A new client is one whose first BL was entered in the period, an old (existing business) client one with BLs before it.
  SELECT c.clientname ClientName,
    SUM(m.F40FT) F40FT,
    SUM(m.T20FT) T20FT,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    MAX(DATE(m.masterStamp)) DateCleared,
    SUM(m.CarLCL) CARS,
    SUM(m.LCL) LCL,
    SUM(m.JobType LIKE 'BULK%') Vessel,
    SUM(m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AirFreight,
    SUM(m.JobType = 'PICKUP') PickUp
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
  WHERE m.DeptID = pDeptID AND m.EstimateBL = 0 AND DATE(m.masterStamp) BETWEEN pdatefrom AND pdateto AND (SELECT MIN(DATE(m2.masterStamp)) FROM norrarix n2 INNER JOIN oceanmasters m2 ON m2.oceanmasterid = n2.oceanmasterid WHERE n2.clientid = c.ClientId AND m2.EstimateBL = 0) >= pdatefrom
  GROUP BY c.ClientId, c.clientname
  ORDER BY TUEs DESC, ClientName;
END //
DELIMITER ;
