DELIMITER //
-- Shipping Activities, bookings page: the log book entries that booked empty containers (a booking row of the log).
CREATE PROCEDURE SelectBookings()
BEGIN
  SELECT l.logID, l.employeeID, IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(e.employeephone, '') EmployeePhone,
    IFNULL(d.deptname, '') DeptName, l.logDate logdate, IFNULL(a.activity, '') Activity, l.logStamp, t.transportdestination Destination, l.userid, l.logDetails,
    l.Billoflading, l.ClientID clientID, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber, l.Internalvehicle InternalVehicle, l.LogStatus,
    l.Rate, l.DeliveryNote, l.Tonnage, l.PackageDescription, l.Qty, l.OceanmasterID
  FROM logbook l
    INNER JOIN bookings b ON b.logid = l.logID
    LEFT JOIN employees e ON e.employeeid = l.employeeID
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN log_activities a ON a.activityid = l.logActivity
    LEFT JOIN transportdestination t ON t.transportdestinationID = l.logDestLocationID
    LEFT JOIN clients c ON c.ClientId = l.ClientID
  ORDER BY l.logDate DESC, l.logID DESC;
END //
DELIMITER ;
