DELIMITER //
CREATE PROCEDURE mgtrptSelectAirwaybillStaffPkgsByDate(IN pdateto DATE, IN pdatefrom DATE)
BEGIN
  -- Air waybills entered in the period.
  -- Air waybills (air freight masters) by the officer on the house; ExamName is the examination officer.
  SELECT CONCAT(e.employeename, ' ', e.employeelastname) StaffName, IFNULL(CONCAT(xe.employeename, ' ', xe.employeelastname), '') ExamName, SUM(n.NoOfPkgs) NoOfPkgs, SUM(m.GrossWeight) GrossWeight,
    COUNT(DISTINCT m.oceanmasterid) BL
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN employees e ON e.employeeid = n.employeeid
    LEFT JOIN trackingrelexam x ON x.norrarixid = n.norrarixid
    LEFT JOIN employees xe ON xe.employeeid = x.EmployeeID
  WHERE (m.AirFreight = 1 OR m.JobType = 'AIR WAYBILL') AND DATE(n.stamp) BETWEEN pdatefrom AND pdateto
  GROUP BY e.employeeid, xe.employeeid
  ORDER BY StaffName;
END //
DELIMITER ;
