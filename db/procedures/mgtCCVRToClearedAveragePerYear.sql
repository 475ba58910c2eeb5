DELIMITER //
CREATE PROCEDURE mgtCCVRToClearedAveragePerYear()
BEGIN
  -- CCVRs issued this year. By month of the CCVR: ccvrcomDays is the average number of days from the IDF submitted to the CCVR issued,
  -- ClearingDays from the CCVR issued to the house delivered; DataColumn5 the number of CCVRs.
  SELECT MONTHNAME(MIN(f.dateissued)) ExamMonth, MONTH(MIN(f.dateissued)) ExamMonthID,
    ROUND(AVG(DATEDIFF(f.dateissued, i.idfdatesubmitted))) ccvrcomDays, ROUND(AVG(DATEDIFF(r.datedelivered, f.dateissued))) ClearingDays,
    COUNT(*) DataColumn5
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE f.dateissued IS NOT NULL AND YEAR(f.dateissued) = YEAR(CURDATE())
  GROUP BY YEAR(f.dateissued), MONTH(f.dateissued)
  ORDER BY MIN(f.dateissued);
END //
DELIMITER ;
