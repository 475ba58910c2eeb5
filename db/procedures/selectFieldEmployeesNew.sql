DELIMITER //
-- Active employees with their location status (on duty / stand-by).
CREATE PROCEDURE selectFieldEmployeesNew()
BEGIN
  SELECT e.employeeid employeeId, e.employeename, e.employeeaddress, e.employeecity, e.employeeemail, e.employeephone, e.employeetitle, IFNULL(d.deptname, '') deptname,
    l.locationname, e.TIN, e.employeelastname employeeLastname, e.employeemiddlename employeeMiddleName, e.NextOfKin, e.NextOfKinPhone, e.StaffNo, e.status EmployeeStatus,
    e.MaritalStatus, e.Gender, IFNULL(e.employeeDOB, '2001-01-01') employeeDOB, IFNULL(e.employeeDOE, '2001-01-01') employeeDOE, e.StaffTypeID, IFNULL(s.employeeStaffType, '') employeeStaffType, e.LocationStatus
  FROM employees e
  LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  LEFT JOIN payrolllocations l ON l.locationid = e.locationid
  LEFT JOIN employeestafftypes s ON s.employeeStaffTypeid = e.StaffTypeID
  WHERE e.status <> 'INACTIVE'
  ORDER BY e.employeename, e.employeelastname;
END //
DELIMITER ;
