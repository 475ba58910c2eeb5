DELIMITER //
-- The company vehicles with their location. The logcompanyvehicle reader builds the insurance type
-- and make as New String(CChar(id column), CInt(name column)), so those pairs carry '' and 0.
CREATE PROCEDURE SelectVehicleInfo()
BEGIN
  SELECT v.VehicleID vehicleid, v.VehicleReg vehiclenumber, '' InsuranceTypeid, 0 InsuranceType, v.Chasis, v.VehicleStatus vehiclestatus,
    '' makeid, 0 make, v.VehicleCompanyNo, v.RoadWorthinessCertNo RoadWorthinessNo, v.WeightGVW,
    IFNULL(t.transportdestination, '') destinationName
  FROM log_companyvehicles v LEFT JOIN transportdestination t ON t.transportdestinationID = v.VehicleLocationID
  ORDER BY v.VehicleReg;
END //
DELIMITER ;
