CREATE TABLE currencysymbol (
  currencysymbolid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  currencySymbol VARCHAR(10) NOT NULL DEFAULT ''
);
