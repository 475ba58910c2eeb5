DELIMITER $$
CREATE PROCEDURE AddStandByEmployee(IN pEmployeeID INT, IN pLocationStatus VARCHAR(30))
BEGIN
  UPDATE employees SET LocationStatus = IFNULL(pLocationStatus, 'ON DUTY') WHERE employeeid = pEmployeeID;
END$$
DELIMITER ;
