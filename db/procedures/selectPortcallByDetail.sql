DELIMITER //
-- Expenses (Cheque Payments, Petty Cash) > Call No/Vessel: the port calls whose call number, or whose vessel's name,
-- starts with the text typed, with their house, consignee, master and vessel (the columns selectportcallsPending gives).
CREATE PROCEDURE selectPortcallByDetail(IN pDetail VARCHAR(150))
BEGIN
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
  WHERE p.PortCallNumber LIKE CONCAT(IFNULL(pDetail, ''), '%') OR IFNULL(v.vesselname, '') LIKE CONCAT(IFNULL(pDetail, ''), '%')
  ORDER BY p.StartDate, p.PortCallID;
END //
DELIMITER ;
