DELIMITER //
CREATE PROCEDURE SelectAllCompanyVehicle()
BEGIN
  SELECT v.*, IFNULL(e.employeename, '') employeeName, IFNULL(e.employeemiddlename, '') employeeMiddleName,
    IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(d.deptname, '') DeptName
  FROM log_companyvehicles v
    LEFT JOIN employees e ON e.employeeid = v.employeeUserID
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  ORDER BY v.VehicleReg;
END //
DELIMITER ;
