DELIMITER //
CREATE PROCEDURE selectportcallsPending()
BEGIN
  -- The port calls not yet ready for billing, with their house, consignee, master and vessel.
  SELECT p.PortCallID, IFNULL(p.StartDate, p.stamp) StartDate, IFNULL(p.DateOfArrival, p.stamp) DateOfArrival, p.UserID, p.NorrarixID, n.clientid ClientID,
    IFNULL(c.clientname, '') Clientname, n.oceanmasterid OceanmasterID, m.ETA eta, m.Voyage, m.BillOfLading Billoflading, IFNULL(v.vesselname, '') Vesselname,
    IFNULL(t.terminalname, '') dischargeterminalname, n.HouseBillOfLading housebilloflading, p.Remarks, p.ReadyforBilling,
    IFNULL(p.DateOfDeparture, p.stamp) DateOfDeparture, p.PortCallNumber, p.CallType, p.PortCallStatus, p.PortCallPurpose
  FROM portcalls p
  JOIN norrarix n ON n.norrarixid = p.NorrarixID
  JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
  LEFT JOIN clients c ON c.ClientId = n.clientid
  LEFT JOIN vessels v ON v.vesselid = p.VesselID
  LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
  WHERE p.ReadyforBilling = 0
  ORDER BY p.StartDate, p.PortCallID;
END //
DELIMITER ;
