DELIMITER //
-- A tier of a contribution type with the withholding amount that goes with it (payrollSSTiers.addpayrollSSTiers(wht)).
CREATE PROCEDURE addpayrollSSTierssMulticurrencyWht(IN ptierName VARCHAR(100), IN pcontribution_type INT, IN ptierPercent DECIMAL(8,4), IN pwht DECIMAL(16,2),
  IN pAccountId INT, IN paccountItemId INT)
BEGIN
  INSERT INTO payrollsstierss (tierName, tierPercent, accountID, accountItemID, contributionID, wht)
  VALUES (ptierName, ptierPercent, pAccountId, paccountItemId, pcontribution_type, IFNULL(pwht, 0));
END //
DELIMITER ;
