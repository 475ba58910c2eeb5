DELIMITER //
CREATE PROCEDURE SelectClientImportSummary(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- What each client cleared (delivered) in the period, imports and exports apart; TUEs = 20FT + 2 x 40FT.
  SELECT m.Direction direction,
    SUM(m.NoOfUnits) NoOfUnits,
    SUM(m.CarLCL) CAR_LCL,
    c.clientname clientname,
    SUM(n.NoOfPkgs) NoOfPkgs,
    SUM(m.T20FT) T20FT,
    SUM(m.F40FT) F40FT,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    SUM(m.LCL) LCL
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.EstimateBL = 0 AND DATE(r.datedelivered) BETWEEN pdatefrom AND pdateto
  GROUP BY c.ClientId, c.clientname, m.Direction
  ORDER BY clientname, direction;
END //
DELIMITER ;
