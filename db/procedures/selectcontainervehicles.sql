DELIMITER //
-- The vehicles (norrarixvehicles) of the houses whose master carries the container, for the manifests.
CREATE PROCEDURE selectcontainervehicles(IN pcontainernumber VARCHAR(100))
BEGIN
  SELECT n.HouseBillOfLading housebilloflading, v.ChasisNumber chasisnumber, v.VehicleName vehiclename, v.Model model, v.`Condition` `condition`,
    TRIM(pcontainernumber) containernumber, v.YearOfManufacture yearofmanufacture
  FROM norrarixvehicles v JOIN norrarix n ON n.norrarixid = v.HouseID JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
  WHERE TRIM(pcontainernumber) <> '' AND om.ContainerNumber = TRIM(pcontainernumber) ORDER BY n.HouseBillOfLading, v.norrarixvehicleid;
END //
DELIMITER ;
