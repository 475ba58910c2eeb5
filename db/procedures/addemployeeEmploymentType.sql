DELIMITER $$
CREATE PROCEDURE addemployeeEmploymentType(IN pemployeeEmploymentType VARCHAR(100))
BEGIN
  INSERT INTO employeeemploymenttypes (employeeEmploymentType) VALUES (pemployeeEmploymentType);
END$$
DELIMITER ;
