DELIMITER //
CREATE PROCEDURE editwarehouse(IN pwarehouseid INT, IN pname VARCHAR(150), IN pAddress VARCHAR(255), IN pCity VARCHAR(100), IN pSupervisorID INT)
BEGIN
  UPDATE warehouses SET warehousename = pname, warehouseAddress = pAddress, warehouseCity = pCity, employeeid = pSupervisorID
  WHERE warehouseid = pwarehouseid;
END //
DELIMITER ;
