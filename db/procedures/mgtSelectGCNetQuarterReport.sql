DELIMITER //
CREATE PROCEDURE mgtSelectGCNetQuarterReport(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- Counts the GC Net filings of the period: declarations (bills of entry endorsed), post entries, CCVRs issued and IDFs submitted. One row each, by quarter.
  SELECT g.decName, SUM(QUARTER(g.d) = 1) Q1, SUM(QUARTER(g.d) = 2) Q2, SUM(QUARTER(g.d) = 3) Q3, SUM(QUARTER(g.d) = 4) Q4
  FROM (SELECT dateendorsed d, 'Declaration' decName FROM trackingboe WHERE dateendorsed IS NOT NULL
    UNION ALL SELECT postentryDate, 'Post Entry' FROM postentries WHERE postentryDate IS NOT NULL
    UNION ALL SELECT dateissued, 'CCVR' FROM trackingfcvr WHERE dateissued IS NOT NULL
    UNION ALL SELECT idfdatesubmitted, 'IDF' FROM trackingidf WHERE idfdatesubmitted IS NOT NULL) g
  WHERE DATE(g.d) BETWEEN pdatefrom AND pdateto
  GROUP BY g.decName
  ORDER BY g.decName;
END //
DELIMITER ;
