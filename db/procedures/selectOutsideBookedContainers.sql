DELIMITER //
CREATE PROCEDURE selectOutsideBookedContainers()
BEGIN
  SELECT IFNULL(p.packageid, 0) packageid, n.norrarixid, n.oceanmasterid, m.BillOfLading billoflading,
    IFNULL(t.terminalname, '') terminalname, m.ContainerMix, n.trackingstatus, n.clientid,
    IFNULL(c.clientname, '') clientname, IFNULL(c.clientphone, '') clientphone
  FROM norrarix n
  JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  LEFT JOIN packages p ON p.norrarixid = n.norrarixid
  LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
  LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE n.ContainerStatus = 'Outside'
  ORDER BY m.ETA, n.HouseBillOfLading;
END //
DELIMITER ;
