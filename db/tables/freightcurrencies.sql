CREATE TABLE freightcurrencies (
  freightcurrencyid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  freightcurrency VARCHAR(100) NOT NULL,
  exchangerate DECIMAL(14,6) NOT NULL DEFAULT 1,
  currencysymbol VARCHAR(10) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0,
  freightcurrencystamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  CurrencyUnit VARCHAR(50) NOT NULL DEFAULT '',
  CurrencyUnitMultiple VARCHAR(50) NOT NULL DEFAULT ''
);
