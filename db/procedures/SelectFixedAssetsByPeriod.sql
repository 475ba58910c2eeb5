DELIMITER //
-- The assets acquired in the period, with their net book value.
CREATE PROCEDURE SelectFixedAssetsByPeriod(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT assetID AssetID, OriginalValue, DateAcquired, Description, departmentName, CostAccountName, CostAccountItemName, assetTypeName, Notes, RegistrationNo,
    AssetCode, EmployeeMiddleName, employeeLastName, AllotedToName, SerialNo, LocationName Locationname, netBookValue NetBookValue
  FROM vwfixedassets WHERE Discarded = 0 AND DateAcquired BETWEEN pdatefrom AND pdateto
  ORDER BY assetTypeName, Description;
END //
DELIMITER ;
