DELIMITER //
CREATE PROCEDURE selectFieldEmployeesNew()
BEGIN
  SELECT e.employeeId, e.employeename, e.employeeaddress, e.employeecity, e.employeeemail, e.employeephone, e.employeetitle, IFNULL(d.deptname, '') deptname,
    IFNULL(l.locationname, '') locationname, e.TIN, e.employeeLastname, e.employeeMiddleName, e.NextOfKin, e.NextOfKinPhone, e.StaffNo, e.status EmployeeStatus,
    e.MaritalStatus, e.Gender, IFNULL(e.employeeDOB, DATE '0001-01-01') employeeDOB, IFNULL(e.employeeDOE, DATE '0001-01-01') employeeDOE, e.StaffTypeID,
    IFNULL(st.employeeStaffType, '') employeeStaffType, 'ON DUTY' LocationStatus
  FROM employees e
    INNER JOIN payrolllocations l ON l.locationid = e.locationid AND l.OutStation = 1
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN employeestafftypes st ON st.employeeStaffTypeid = e.StaffTypeID
  WHERE e.status = 'ACTIVE'
  ORDER BY e.employeename;
END //
DELIMITER ;
