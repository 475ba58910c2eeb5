DELIMITER //
-- A vehicle plate typed on an expense for transport (Expense Request): kept once, with the driver it is given to, so the
-- vehicle pickers (SelectDBVehicles, SelectEmployeeVehicle) offer it again. (logistics.vb sends pname alone: that call cannot be served.)
CREATE PROCEDURE addcarnumbers(IN pname VARCHAR(50), IN pDescription VARCHAR(255), IN pCompanycar TINYINT(1), IN pEmployeeID INT, IN pDriverName VARCHAR(150))
BEGIN
  IF TRIM(IFNULL(pname, '')) <> '' THEN
    IF EXISTS (SELECT 1 FROM log_companyvehicles WHERE VehicleReg = TRIM(pname)) THEN
      UPDATE log_companyvehicles SET employeeUserID = IFNULL(NULLIF(pEmployeeID, 0), employeeUserID) WHERE VehicleReg = TRIM(pname);
    ELSE
      INSERT INTO log_companyvehicles (VehicleReg, VehicleDescription, InternalVehicle, employeeUserID)
      VALUES (TRIM(pname), IFNULL(pDescription, ''), IFNULL(pCompanycar, 0), IFNULL(pEmployeeID, 0));
    END IF;
  END IF;
END //
DELIMITER ;
