DELIMITER //
CREATE PROCEDURE SelectIssuedItemsAndDetailsBySIV(IN pSIV VARCHAR(50))
BEGIN
  SELECT t.ItemTransferid, t.SIV, IFNULL(s.IssueDate, t.DateIssued) IssueDate, t.DateIssued, t.quantity, IFNULL(p.chargename, '') Chargename,
    IFNULL(u.chargeunitmeasure, '') Chargeunitmeasure, IFNULL(x.ExtraDescription, '') ExtraDescription, IFNULL(c.itemcategoryname, '') ItemCategoryName,
    IFNULL(p.ProductCode, '') ProductCode, IFNULL(l.locationname, '') LocationName, t.StationID, t.Status, IFNULL(d.deptname, '') deptname, t.employeeID,
    IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.employeemiddlename, '') employeeMiddleName
  FROM stockissuedetails t
    LEFT JOIN stockissues s ON s.StockIssueID = t.StockIssueID
    LEFT JOIN productitems p ON p.ProductItemID = t.ProductItemID
    LEFT JOIN chargeunitmeasures u ON u.chargeunitmeasureid = p.UnitMeasureId
    LEFT JOIN chargeextradescriptions x ON x.ExtraDescriptionID = p.ExtraDescriptionID
    LEFT JOIN itemcategories c ON c.itemcategoryid = p.CategoryID
    LEFT JOIN payrolllocations l ON l.locationid = t.StationID
    LEFT JOIN payrolldepts d ON d.deptid = t.deptID
    LEFT JOIN employees e ON e.employeeid = t.employeeID
  WHERE t.SIV = pSIV
  ORDER BY t.DateIssued, t.ItemTransferid;
END //
DELIMITER ;
