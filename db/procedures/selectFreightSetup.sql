DELIMITER //
CREATE PROCEDURE selectFreightSetup()
BEGIN
  SELECT s.FreightSetupID, s.freightCommissionPercent, fc.freightcurrencyid, fc.freightcurrency, fc.exchangerate, fc.currencysymbol,
    s.freightDocCommission, s.DefaultCurrency
  FROM freightsetup s INNER JOIN freightcurrencies fc ON fc.freightcurrencyid = s.CurrencyID
  ORDER BY fc.freightcurrency;
END //
DELIMITER ;
