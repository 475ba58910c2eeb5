DELIMITER //
CREATE PROCEDURE mgtrptShippingLineReleseStaffBLs(IN pDatefrom DATE, IN pDateto DATE)
BEGIN
  -- Each shipping line release officer's BLs in the period, one row a BL.
  -- The shipping line release staff are the officers entered on the shipping line release stage of each house,
  -- dated by the shipping line release date. TUEs = 20FT + 2 x 40FT.
  SELECT CONCAT(e.employeename, ' ', e.employeelastname) StaffName,
    SUM(m.T20FT + 2 * m.F40FT) TUEs,
    YEAR(s.ShippinglineReleaseDate) ExamYear,
    MONTH(s.ShippinglineReleaseDate) ExamMonthID,
    COUNT(DISTINCT m.oceanmasterid) BL,
    m.BillOfLading,
    MONTHNAME(s.ShippinglineReleaseDate) ExamMonth,
    c.clientname Clientname
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    INNER JOIN trackingshippingline s ON s.norrarixid = n.norrarixid
    INNER JOIN employees e ON e.employeeid = s.EmployeeID
  WHERE DATE(s.ShippinglineReleaseDate) BETWEEN pDatefrom AND pDateto
  GROUP BY e.employeeid, m.oceanmasterid, c.ClientId
  ORDER BY StaffName, ExamMonthID;
END //
DELIMITER ;
