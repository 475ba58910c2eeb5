DELIMITER $$
CREATE PROCEDURE selectemployeeStaffTypes()
BEGIN
  SELECT employeeStaffTypeid, employeeStaffType FROM employeestafftypes ORDER BY employeeStaffType;
END$$
DELIMITER ;
