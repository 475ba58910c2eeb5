DELIMITER //
CREATE PROCEDURE mgtrptSelectCCVRBy3Month()
BEGIN
  -- CCVRs issued in the last three months: the average days from the IDF submitted to the CCVR issued, by month.
  SELECT MONTHNAME(MIN(f.dateissued)) ccvrMonth, ROUND(AVG(DATEDIFF(f.dateissued, i.idfdatesubmitted))) ccvrDays, MONTH(MIN(f.dateissued)) ccvrMonthID
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN trackingfcvr f ON f.norrarixid = n.norrarixid
    LEFT JOIN trackingidf i ON i.norrarixid = n.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = n.norrarixid
  WHERE f.dateissued >= DATE_SUB(DATE_FORMAT(CURDATE(), '%Y-%m-01'), INTERVAL 2 MONTH)
  GROUP BY YEAR(f.dateissued), MONTH(f.dateissued)
  ORDER BY MIN(f.dateissued);
END //
DELIMITER ;
