DELIMITER //
CREATE PROCEDURE addFreightSetup(IN pCurrencyID INT, IN pfreightDocCommission DECIMAL(14,2), IN pfreightCommissionPercent DECIMAL(8,4), IN pDefaultCurrency SMALLINT)
BEGIN
  -- Only one currency is the default one.
  IF pDefaultCurrency = 1 THEN UPDATE freightsetup SET DefaultCurrency = 0; END IF;
  INSERT INTO freightsetup (CurrencyID, freightDocCommission, freightCommissionPercent, DefaultCurrency)
  VALUES (pCurrencyID, pfreightDocCommission, pfreightCommissionPercent, pDefaultCurrency);
END //
DELIMITER ;
