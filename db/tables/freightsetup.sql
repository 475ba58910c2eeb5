CREATE TABLE freightsetup (
  FreightSetupID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CurrencyID INT NOT NULL,
  freightDocCommission DECIMAL(14,2) NOT NULL DEFAULT 0,
  freightCommissionPercent DECIMAL(8,4) NOT NULL DEFAULT 0,
  DefaultCurrency SMALLINT NOT NULL DEFAULT 0
);
