DELIMITER //
CREATE PROCEDURE mgtSelectGCNetPeriodicReport(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- Counts the GC Net filings of the period: declarations (bills of entry endorsed), post entries, CCVRs issued and IDFs submitted. By month.
  SELECT CONCAT('Q', QUARTER(MIN(g.d))) Qtr, MONTH(MIN(g.d)) GMonthID, MONTHNAME(MIN(g.d)) GMonth, SUM(g.dec1) Declaration, SUM(g.pe) PostEntry, SUM(g.cc) CCVR, SUM(g.idf) IDF,
    YEAR(MIN(g.d)) DataColumn8
  FROM (SELECT dateendorsed d, 1 dec1, 0 pe, 0 cc, 0 idf FROM trackingboe WHERE dateendorsed IS NOT NULL
    UNION ALL SELECT postentryDate, 0, 1, 0, 0 FROM postentries WHERE postentryDate IS NOT NULL
    UNION ALL SELECT dateissued, 0, 0, 1, 0 FROM trackingfcvr WHERE dateissued IS NOT NULL
    UNION ALL SELECT idfdatesubmitted, 0, 0, 0, 1 FROM trackingidf WHERE idfdatesubmitted IS NOT NULL) g
  WHERE DATE(g.d) BETWEEN pdatefrom AND pdateto
  GROUP BY YEAR(g.d), MONTH(g.d)
  ORDER BY MIN(g.d);
END //
DELIMITER ;
