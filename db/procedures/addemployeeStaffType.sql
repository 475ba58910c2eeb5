DELIMITER $$
CREATE PROCEDURE addemployeeStaffType(IN pemployeeStaffType VARCHAR(100))
BEGIN
  INSERT INTO employeestafftypes (employeeStaffType) VALUES (pemployeeStaffType);
END$$
DELIMITER ;
