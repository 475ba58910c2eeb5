DELIMITER //
-- The logs dated from Plogdate1 to Plogdate2, of vehicle PcarID (0: every vehicle).
CREATE PROCEDURE SelectDayLog(IN PcarID INT, IN Plogdate1 DATETIME, IN Plogdate2 DATETIME)
BEGIN
  SELECT l.logID, l.employeeID, IFNULL(e.employeename, '') employeename, IFNULL(e.employeelastname, '') EmployeeLastName,
    IFNULL(e.employeephone, '') EmployeePhone, IFNULL(d.deptname, '') DeptName, l.carID CarID, IFNULL(v.VehicleReg, '') carnumber,
    IFNULL(v.VehicleDescription, '') vehicleDescription, l.logDate logdate, IFNULL(a.activity, '') Activity, l.logStamp,
    IFNULL(s.transportdestination, '') Startlocation, t.transportdestination Destination, l.userid, l.logDetails, l.Billoflading,
    l.ClientID clientID, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber, l.Internalvehicle InternalVehicle,
    l.LogStatus, l.Rate, l.DeliveryNote, IFNULL(y.yardname, '') yardName, l.StartOdometer startOdometer, l.Amount, l.Tonnage,
    l.PackageDescription, l.Qty, l.OceanmasterID, l.JobType jobType
  FROM logbook l
    LEFT JOIN employees e ON e.employeeid = l.employeeID
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN log_companyvehicles v ON v.VehicleID = l.carID
    LEFT JOIN log_activities a ON a.activityid = l.logActivity
    LEFT JOIN transportdestination s ON s.transportdestinationID = l.logStartLocationID
    LEFT JOIN transportdestination t ON t.transportdestinationID = l.logDestLocationID
    LEFT JOIN clients c ON c.ClientId = l.ClientID
    LEFT JOIN companyyards y ON y.yardID = l.YardID
  WHERE DATE(l.logDate) BETWEEN DATE(Plogdate1) AND DATE(Plogdate2) AND (PcarID = 0 OR l.carID = PcarID)
  ORDER BY l.logDate DESC, l.logID DESC;
END //
DELIMITER ;
