DELIMITER //
CREATE PROCEDURE mgtrptShippinglineReleaseStaffTUEsByPeriod(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- Each shipping line release officer's BLs and TUEs in the period.
  -- The shipping line release staff are the officers entered on the shipping line release stage of each house,
  -- dated by the shipping line release date. TUEs = 20FT + 2 x 40FT.
  SELECT CONCAT(e.employeename, ' ', e.employeelastname) StaffName,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    MONTHNAME(MIN(s.ShippinglineReleaseDate)) ExamMonth,
    MONTH(MIN(s.ShippinglineReleaseDate)) ExamMonthID,
    COUNT(DISTINCT m.oceanmasterid) BL
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    INNER JOIN employees e ON e.employeeid = s.EmployeeID
  WHERE DATE(s.ShippinglineReleaseDate) BETWEEN pdatefrom AND pdateto
  GROUP BY e.employeeid, YEAR(s.ShippinglineReleaseDate)
  ORDER BY StaffName;
END //
DELIMITER ;
