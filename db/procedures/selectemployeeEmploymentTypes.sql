DELIMITER $$
CREATE PROCEDURE selectemployeeEmploymentTypes()
BEGIN
  SELECT employeeEmploymentTypeid, employeeEmploymentType FROM employeeemploymenttypes ORDER BY employeeEmploymentType;
END$$
DELIMITER ;
