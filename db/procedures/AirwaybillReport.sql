DELIMITER //
CREATE PROCEDURE AirwaybillReport(IN pdatefrom DATE, IN pdateto DATE, IN pQuery VARCHAR(30))
BEGIN
  -- The air waybills of the period, by arrival (pQuery 'ETA') or clearing date.
  SELECT n.JobDescription Description,
    n.ReferenceNumber ReferenceNumber,
    IFNULL(n.weight, 0) Weight,
    m.GrossWeight GrossWeight,
    n.HouseBillOfLading HouseBillOfLading,
    m.BillOfLading AirFreight,
    n.NoOfPkgs NoOfPkgs,
    c.clientname clientname,
    n.stamp DateDocReceived,
    c.ClientId ClientID,
    CONCAT(IFNULL(e.employeename,''),' ',IFNULL(e.employeelastname,'')) StaffName
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN employees e ON e.employeeid = n.employeeid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE (m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AND m.EstimateBL = 0 AND IF(pQuery = 'ETA', m.ETA, DATE(r.datedelivered)) BETWEEN pdatefrom AND pdateto
  ORDER BY m.ETA;
END //
DELIMITER ;
