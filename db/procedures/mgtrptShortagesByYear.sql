DELIMITER //
CREATE PROCEDURE mgtrptShortagesByYear()
BEGIN
  -- This year's package shortages found on delivery, by month and terminal.
  SELECT YEAR(r.datedelivered) SYear, MONTH(r.datedelivered) MonthID, SUM(p.Shortages) Shortages, MONTHNAME(MIN(r.datedelivered)) SMonth, IFNULL(t.terminalname, '') Terminal
  FROM packages p
    INNER JOIN norrarix n ON n.norrarixid = p.norrarixid
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN trackingrelease r ON r.norrarixid = n.norrarixid
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
  WHERE p.Shortages > 0 AND YEAR(r.datedelivered) = YEAR(CURDATE())
  GROUP BY YEAR(r.datedelivered), MONTH(r.datedelivered), t.terminalid
  ORDER BY MonthID;
END //
DELIMITER ;
