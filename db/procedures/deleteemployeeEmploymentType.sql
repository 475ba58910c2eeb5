DELIMITER $$
CREATE PROCEDURE deleteemployeeEmploymentType(IN pemployeeEmploymentTypeid INT)
BEGIN
  DELETE FROM employeeemploymenttypes WHERE employeeEmploymentTypeid = pemployeeEmploymentTypeid;
END$$
DELIMITER ;
