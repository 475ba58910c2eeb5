DELIMITER //
CREATE PROCEDURE editFreightSetup(IN pFreightSetupID INT, IN pfreightCurrencyID INT, IN pfreightDocCommission DECIMAL(14,2), IN pfreightCommissionPercent DECIMAL(8,4), IN pDefaultCurrency SMALLINT)
BEGIN
  IF pDefaultCurrency = 1 THEN UPDATE freightsetup SET DefaultCurrency = 0 WHERE FreightSetupID <> pFreightSetupID; END IF;
  UPDATE freightsetup SET CurrencyID = pfreightCurrencyID, freightDocCommission = pfreightDocCommission,
    freightCommissionPercent = pfreightCommissionPercent, DefaultCurrency = pDefaultCurrency
  WHERE FreightSetupID = pFreightSetupID;
END //
DELIMITER ;
