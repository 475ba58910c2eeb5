DELIMITER //
CREATE PROCEDURE selectPackageShortages(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT)
BEGIN
  -- The packages found short on the houses of one client (0: every client) delivered in the period.
  SELECT p.description Description,
    p.packagetype PackageType,
    p.NoOfPkgs NoOfPkgs,
    p.Shortages Shortages,
    r.datedelivered DateDelivered,
    c.clientname Clientname,
    m.BillOfLading BillOfLading,
    e.employeename EmployeeName,
    e.employeelastname EmployeeLastName,
    t.terminalname Terminal,
    p.PackageRemarks PackageRemarks
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN employees e ON e.employeeid = n.employeeid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
    INNER JOIN packages p ON p.norrarixid = n.norrarixid
  WHERE p.Shortages > 0 AND (pClientID = 0 OR n.clientid = pClientID) AND DATE(r.datedelivered) BETWEEN pdatefrom AND pdateto
  ORDER BY r.datedelivered;
END //
DELIMITER ;
