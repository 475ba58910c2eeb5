DELIMITER //
CREATE PROCEDURE selectContainersPerClient(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT)
BEGIN
  -- The BLs of one client (0: every client) arriving (ETA) in the period; NoOfUnits counts their 20FT and 40FT containers.
  SELECT m.ETA eta,
    m.BillOfLading billoflading,
    c.clientname clientname,
    (m.T20FT + m.F40FT) NoOfUnits,
    m.Direction direction,
    m.JobType remarks
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
  WHERE m.EstimateBL = 0 AND (pClientID = 0 OR n.clientid = pClientID) AND m.ETA BETWEEN pdatefrom AND pdateto
  ORDER BY m.ETA;
END //
DELIMITER ;
