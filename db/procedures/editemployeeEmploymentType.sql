DELIMITER $$
CREATE PROCEDURE editemployeeEmploymentType(IN pemployeeEmploymentTypeid INT, IN pemployeeEmploymentType VARCHAR(100))
BEGIN
  UPDATE employeeemploymenttypes SET employeeEmploymentType = pemployeeEmploymentType WHERE employeeEmploymentTypeid = pemployeeEmploymentTypeid;
END$$
DELIMITER ;
