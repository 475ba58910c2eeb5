DELIMITER //
CREATE PROCEDURE SelectClientFollowUps(IN pClientID INT)
BEGIN
  SELECT f.followupid, f.contactDate, f.contactpersonid Contactpersonid, IFNULL(cp.contactname, '') ContactName, IFNULL(cp.contactNumber, '') ContactNumber,
    f.clientid Clientid, IFNULL(c.clientname, '') Clientname, IFNULL(c.clientnumber, '') Clientnumber, f.NextContactDate,
    f.employeeid, IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.employeemiddlename, '') employeeMiddleName,
    IFNULL(e.status, '') EmployeeStatus, IFNULL(d.deptname, '') deptname, IFNULL(f.Response, '') Response, f.AppointmentTime, f.Purpose
  FROM clientfollowups f
    LEFT JOIN clientcontactpersons cp ON cp.contactpersonid = f.contactpersonid
    LEFT JOIN clients c ON c.ClientId = f.clientid
    LEFT JOIN employees e ON e.employeeid = f.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE f.clientid = pClientID
  ORDER BY f.contactDate DESC, f.followupid DESC;
END //
DELIMITER ;
