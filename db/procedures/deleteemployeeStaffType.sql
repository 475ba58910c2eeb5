DELIMITER $$
CREATE PROCEDURE deleteemployeeStaffType(IN pemployeeStaffTypeid INT)
BEGIN
  DELETE FROM employeestafftypes WHERE employeeStaffTypeid = pemployeeStaffTypeid;
END$$
DELIMITER ;
