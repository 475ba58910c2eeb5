DELIMITER //
CREATE PROCEDURE selectTotalContainersPerClient(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- The BLs of every client arriving (ETA) in the period; NoOfUnits counts their 20FT and 40FT containers.
  SELECT m.ETA eta,
    m.BillOfLading billoflading,
    c.clientname clientname,
    (m.T20FT + m.F40FT) NoOfUnits,
    m.Direction direction,
    m.JobType remarks
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
  WHERE m.EstimateBL = 0 AND m.ETA BETWEEN pdatefrom AND pdateto
  ORDER BY c.clientname, m.ETA;
END //
DELIMITER ;
