DELIMITER //
CREATE PROCEDURE mgtrptSelectImportClientsSumYear()
BEGIN
  -- This year's importers by TUEs delivered (20FT + 2 x 40FT), most first.
  SELECT c.clientname Clientname, SUM(m.T20FT + 2 * m.F40FT) TUEs, YEAR(CURDATE()) DateCleared
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE m.Direction = 'Import' AND m.EstimateBL = 0 AND YEAR(r.datedelivered) = YEAR(CURDATE())
  GROUP BY c.ClientId, c.clientname
  ORDER BY TUEs DESC;
END //
DELIMITER ;
