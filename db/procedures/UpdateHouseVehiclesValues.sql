DELIMITER //
-- The valuation of one house vehicle, written by Track Port Activities' bill of entry save for each vehicle listed.
CREATE PROCEDURE UpdateHouseVehiclesValues(IN pAssessedFOB DECIMAL(16,2), IN pDutyAmount DECIMAL(16,2), IN pHouseVehicleId INT, IN pCurrencyRate DECIMAL(16,6), IN pDutyCurrency VARCHAR(20))
BEGIN
  UPDATE norrarixvehicles SET AssessedFOB = IFNULL(pAssessedFOB, 0), DutyAmount = IFNULL(pDutyAmount, 0), CurrencyRate = IFNULL(pCurrencyRate, 0), DutyCurrency = IFNULL(pDutyCurrency, '')
  WHERE norrarixvehicleid = pHouseVehicleId;
END //
DELIMITER ;
