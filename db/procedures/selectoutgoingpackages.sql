DELIMITER //
CREATE PROCEDURE selectoutgoingpackages()
BEGIN
  SELECT o.outgoingpackageID, o.CargoReleaseNo, o.PackageID Packageid, p.clientid ClientID, IFNULL(c.clientname, '') Clientname,
    p.description Description, p.packagetype PackageType, p.NoOfPkgs, p.SerialNo, IFNULL(w.warehousename, '') WarehouseName, o.OutgoingQty,
    IFNULL(e.employeename, '') employeeName, IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(e.employeemiddlename, '') employeeMiddleName
  FROM outgoingpackages o
    INNER JOIN packages p ON p.packageid = o.PackageID
    LEFT JOIN clients c ON c.ClientId = p.clientid
    LEFT JOIN warehouses w ON w.warehouseid = p.WarehouseID
    LEFT JOIN employees e ON e.employeeid = o.AuthorizedByID
  ORDER BY o.outgoingpackageID DESC;
END //
DELIMITER ;
