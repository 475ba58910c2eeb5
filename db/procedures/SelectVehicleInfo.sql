DELIMITER //
-- The company vehicles with their location.
CREATE PROCEDURE SelectVehicleInfo()
BEGIN
  SELECT v.VehicleID vehicleid, v.VehicleReg vehiclenumber, v.InsuranceType, v.Chasis, v.VehicleStatus vehiclestatus,
    v.VehicleMake make, v.VehicleCompanyNo, v.RoadWorthinessCertNo RoadWorthinessNo, v.WeightGVW,
    IFNULL(t.transportdestination, '') destinationName
  FROM log_companyvehicles v LEFT JOIN transportdestination t ON t.transportdestinationID = v.VehicleLocationID
  ORDER BY v.VehicleReg;
END //
DELIMITER ;
