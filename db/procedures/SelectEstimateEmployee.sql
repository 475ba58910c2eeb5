DELIMITER //
CREATE PROCEDURE SelectEstimateEmployee(IN pEstimateID INT)
BEGIN
  SELECT e.employeename EmployeeName, e.employeelastname EmployeeLastName, e.employeetitle EmployeeTitle, e.employeemiddlename EmployeeMiddleName,
    IFNULL(l.locationname, '') locationname, e.employeeaddress, e.employeephone, e.employeeemail, IFNULL(d.deptname, '') deptname, e.status EmployeeStatus,
    e.StaffNo, e.NextOfKin, e.NextOfKinPhone, e.employeeDOE, IFNULL(st.employeeStaffType, '') employeeStaffType, e.DateOf1stAppoint, e.DateOfCurrentAppointment,
    e.PositionOn1stAppointment
  FROM estimates es
    INNER JOIN users u ON u.userid = es.userid
    INNER JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrolllocations l ON l.locationid = e.locationid
    LEFT JOIN employeestafftypes st ON st.employeeStaffTypeid = e.StaffTypeID
  WHERE es.estimateid = pEstimateID;
END //
DELIMITER ;
