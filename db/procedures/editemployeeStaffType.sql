DELIMITER $$
CREATE PROCEDURE editemployeeStaffType(IN pemployeeStaffTypeid INT, IN pemployeeStaffType VARCHAR(100))
BEGIN
  UPDATE employeestafftypes SET employeeStaffType = pemployeeStaffType WHERE employeeStaffTypeid = pemployeeStaffTypeid;
END$$
DELIMITER ;
