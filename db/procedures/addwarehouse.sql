DELIMITER //
CREATE PROCEDURE addwarehouse(IN pname VARCHAR(150), IN pAddress VARCHAR(255), IN pCity VARCHAR(100), IN pSupervisorID INT)
BEGIN
  INSERT INTO warehouses (warehousename, warehouseAddress, warehouseCity, employeeid) VALUES (pname, pAddress, pCity, pSupervisorID);
END //
DELIMITER ;
