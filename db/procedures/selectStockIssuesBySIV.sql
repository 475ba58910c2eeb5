DELIMITER //
CREATE PROCEDURE selectStockIssuesBySIV(IN pSIV VARCHAR(50))
BEGIN
  SELECT s.StockIssueID, s.SIV, s.IssueDate, s.quantity, s.Cost, s.StationID, IFNULL(l.locationname, '') locationname, s.FundingSourceID, '' Suppliername,
    IFNULL(d.deptname, '') deptname, s.employeeID, IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') employeeLastname,
    IFNULL(e.employeemiddlename, '') employeeMiddleName
  FROM stockissues s
    LEFT JOIN payrolllocations l ON l.locationid = s.StationID
    LEFT JOIN payrolldepts d ON d.deptid = s.deptID
    LEFT JOIN employees e ON e.employeeid = s.employeeID
  WHERE s.SIV = pSIV
  ORDER BY s.StockIssueID;
END //
DELIMITER ;
