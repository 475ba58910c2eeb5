DELIMITER //
CREATE PROCEDURE SelectEstimateBankCharge(IN pEstimateID INT)
BEGIN
  SELECT BankChargeRate BankChargePercent, estimateamount * BankChargeRate / 100 BankCharge FROM estimates WHERE estimateid = pEstimateID;
END //
DELIMITER ;
