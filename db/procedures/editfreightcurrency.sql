DELIMITER //
CREATE PROCEDURE editfreightcurrency(IN pfreightcurrencyid INT, IN pfreightcurrency VARCHAR(100), IN pexchangerate DECIMAL(14,6), IN puserid INT,
  IN pcurrencysymbol VARCHAR(10), IN pCurrencyUnitMultiple VARCHAR(50), IN pCurrencyUnit VARCHAR(50))
BEGIN
  UPDATE freightcurrencies SET freightcurrency = pfreightcurrency, exchangerate = pexchangerate, userid = puserid, currencysymbol = pcurrencysymbol,
    CurrencyUnit = IFNULL(pCurrencyUnit, ''), CurrencyUnitMultiple = IFNULL(pCurrencyUnitMultiple, ''), freightcurrencystamp = NOW()
  WHERE freightcurrencyid = pfreightcurrencyid;
END //
DELIMITER ;
