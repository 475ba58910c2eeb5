DELIMITER //
CREATE PROCEDURE mktSelectContainersByClients(IN pdatefrom DATE, IN pdateto DATE, IN pDeptID INT)
BEGIN
  -- Each client: BLs that the department (pDeptID) entered in the period, counted by entry date; TUEs = 20FT + 2 x 40FT.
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
    SUM(IF(m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL', m.GrossWeight, 0)) AirFreightGrossWeight,
    SUM(n.NoOfPkgs) NoOfPkgs,
    SUM(IF(m.LCL = 1, n.NoOfPkgs, 0)) LCLPackages,
    SUM(IFNULL(n.weight, 0)) Weight,
    SUM(m.GrossWeight) GrossWeight,
    SUM(m.JobType = 'FREE HAND SHIPMENT') Freehand,
    SUM(m.JobType = 'PICKUP') PickUp,
    MAX(n.ContainerStatus) ContainerStatus
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
  WHERE m.DeptID = pDeptID AND m.EstimateBL = 0 AND DATE(m.masterStamp) BETWEEN pdatefrom AND pdateto
  GROUP BY c.ClientId, c.clientname
  ORDER BY TUEs DESC, ClientName;
END //
DELIMITER ;
