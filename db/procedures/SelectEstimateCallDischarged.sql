DELIMITER //
-- Bulk proforma of an estimate: the tonnage discharged on the port call packages billed by the estimate, with the
-- estimate's bank charge (rate and amount, as SelectEstimateBankCharge gives them).
CREATE PROCEDURE SelectEstimateCallDischarged(IN pEstimateID INT)
BEGIN
  SELECT IFNULL((SELECT SUM(p.TonnageDischarged) FROM portcallpackages p WHERE p.EstimateID = e.estimateid), 0) TonnageDischarged, '' DataColumn2,
    e.BankChargeRate BankChargePercent, e.estimateamount * e.BankChargeRate / 100 BankCharge
  FROM estimates e
  WHERE e.estimateid = pEstimateID;
END //
DELIMITER ;
