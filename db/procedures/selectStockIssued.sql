DELIMITER //
CREATE PROCEDURE selectStockIssued(IN pItemID INT, IN pItemType VARCHAR(50), IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- the lines issued from the stores in the range, all or to one station, department or employee, or of one item
  SELECT t.DateIssued IssueDate, '' Suppliername, IFNULL(c.itemcategoryname, '') ItemCategoryName, IFNULL(p.chargename, '') chargename,
    t.quantity * t.IssueCostPrice Issueamount, CAST(t.quantity AS SIGNED) Quantity, IFNULL(l.locationname, '') locationname, IFNULL(st.locationname, '') DistrictName,
    t.SIV, IFNULL(d.deptname, '') Deptname, t.IssueCostPrice, IFNULL(e.employeename, '') EmployeeName, IFNULL(e.employeelastname, '') EmployeeLastName,
    IFNULL(e.employeemiddlename, '') EmployeeMiddleName
  FROM stockissuedetails t
    LEFT JOIN productitems p ON p.ProductItemID = t.ProductItemID
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN payrolllocations l ON l.locationid = t.StationID
    LEFT JOIN payrolllocations st ON st.locationid = t.StoreID
    LEFT JOIN payrolldepts d ON d.deptid = t.deptID
    LEFT JOIN employees e ON e.employeeid = t.employeeID
  WHERE DATE(t.DateIssued) BETWEEN pdatefrom AND pdateto
    AND (pItemType = 'Stations' AND t.StationID = pItemID OR pItemType = 'Description' AND t.ProductItemID = pItemID
      OR pItemType = 'Department' AND t.deptID = pItemID OR pItemType = 'Employee' AND t.employeeID = pItemID
      OR pItemType NOT IN ('Stations', 'Description', 'Department', 'Employee'))
  ORDER BY t.DateIssued, t.ItemTransferid;
END //
DELIMITER ;
