DELIMITER //
-- A new currency of the Currency screen, with its rate to the local currency and the user who entered it.
CREATE PROCEDURE addfreightcurrency(IN pfreightcurrency VARCHAR(100), IN pexchangerate DECIMAL(14,6), IN puserid INT, IN pcurrencysymbol VARCHAR(10),
  IN pCurrencyUnitMultiple VARCHAR(50), IN pCurrencyUnit VARCHAR(50))
BEGIN
  INSERT INTO freightcurrencies (freightcurrency, exchangerate, currencysymbol, userid, CurrencyUnit, CurrencyUnitMultiple)
  VALUES (pfreightcurrency, pexchangerate, pcurrencysymbol, puserid, IFNULL(pCurrencyUnit, ''), IFNULL(pCurrencyUnitMultiple, ''));
END //
DELIMITER ;
