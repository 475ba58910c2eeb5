DELIMITER //
-- A new currency of the Currency screen, with its rate to the local currency and the user who entered it.
-- No screen makes tax tables, and a charge needs one of its currency: the currency gets its own tax table,
-- named after it, with no tax entries.
CREATE PROCEDURE addfreightcurrency(IN pfreightcurrency VARCHAR(100), IN pexchangerate DECIMAL(14,6), IN puserid INT, IN pcurrencysymbol VARCHAR(10),
  IN pCurrencyUnitMultiple VARCHAR(50), IN pCurrencyUnit VARCHAR(50))
BEGIN
  INSERT INTO freightcurrencies (freightcurrency, exchangerate, currencysymbol, userid, CurrencyUnit, CurrencyUnitMultiple)
  VALUES (pfreightcurrency, pexchangerate, pcurrencysymbol, puserid, IFNULL(pCurrencyUnit, ''), IFNULL(pCurrencyUnitMultiple, ''));
  INSERT INTO taxtables (TaxTableName, CurrencyId) VALUES (pfreightcurrency, LAST_INSERT_ID());
END //
DELIMITER ;
