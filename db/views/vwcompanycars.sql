-- Vehicle Details report: each company vehicle with its driver or user, and each of its renewal items (stickers) with its expiry.
CREATE VIEW vwcompanycars AS
SELECT CAST(v.VehicleID AS CHAR) VehicleID, v.VehicleReg Carnumber, v.VehicleMake Make, v.Chasis, v.InsuranceNo, v.VehicleCompanyNo, v.RoadWorthinessCertNo, v.VehicleStatus,
  v.InsuranceType, IFNULL(e.employeelastname, '') EmployeeLastName, IFNULL(e.employeemiddlename, '') EmployeeMiddleName, IFNULL(e.employeename, '') EmployeeName,
  IFNULL(d.deptname, '') deptname, CAST(v.YearOfManuf AS CHAR) YearOfManuf, CAST(v.NoOfAxis AS CHAR) NoOfAxis, CAST(v.NoOfWheels AS CHAR) NoOfWheels,
  CAST(v.WeightNVW AS CHAR) WeightNVW, CAST(v.WeightGVW AS CHAR) WeightGVW, CAST(v.EngineNoOfClys AS CHAR) EngineNoOfClys, v.VehicleUse vehicleUse, v.Fuel FUEL,
  v.VehicleType, IFNULL(vs.Details, '') Renewals, vs.LastRenewedDate lastrenewedDate, vs.expirydate ExpiryDate, IFNULL(s.stickername, '') stickerName
FROM log_companyvehicles v
  LEFT JOIN employees e ON e.employeeid = v.employeeUserID
  LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  LEFT JOIN log_vehiclestickers vs ON vs.companyvehicleID = v.VehicleID
  LEFT JOIN log_stickers s ON s.stickerid = vs.stickerid;
