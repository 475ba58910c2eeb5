DELIMITER //
CREATE PROCEDURE selectwarehouses()
BEGIN
  SELECT w.warehouseid, w.warehousename, w.warehouseAddress, w.warehouseCity, w.employeeid,
    IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') employeeLastname, IFNULL(e.employeemiddlename, '') employeeMiddleName
  FROM warehouses w LEFT JOIN employees e ON e.employeeid = w.employeeid
  ORDER BY w.warehousename;
END //
DELIMITER ;
