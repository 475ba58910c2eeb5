DELIMITER //
CREATE PROCEDURE mgtrptSelectOperationStaffTUEs()
BEGIN
  -- Each operations officer's BLs and TUEs by month this year.
  -- The operations (port) staff are the officers entered on the examination / release stage of each house;
  -- their jobs are dated by the end of the examination (else its start, else the terminal release). TUEs = 20FT + 2 x 40FT.
  SELECT CONCAT(e.employeename, ' ', e.employeelastname) StaffName,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    MONTHNAME(MIN(COALESCE(x.ExamEnddate, x.ExamStartdate, x.TerminalReleaseDate))) ExamMonth,
    MONTH(MIN(COALESCE(x.ExamEnddate, x.ExamStartdate, x.TerminalReleaseDate))) ExamMonthID,
    COUNT(DISTINCT m.oceanmasterid) BL
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    INNER JOIN employees e ON e.employeeid = x.EmployeeID
  WHERE YEAR(COALESCE(x.ExamEnddate, x.ExamStartdate, x.TerminalReleaseDate)) = YEAR(CURDATE())
  GROUP BY e.employeeid, YEAR(COALESCE(x.ExamEnddate, x.ExamStartdate, x.TerminalReleaseDate)), MONTH(COALESCE(x.ExamEnddate, x.ExamStartdate, x.TerminalReleaseDate))
  ORDER BY StaffName, ExamMonthID;
END //
DELIMITER ;
