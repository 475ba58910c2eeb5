DELIMITER //
-- Sets the default (local) currency: the currency table holds that one row, the currency's id and the name the
-- screens show for it (its symbol), read back by currency.selectcurrency and selectLocalCurrency.
CREATE PROCEDURE editcurrency(IN pcurrencyid INT, IN pcurrencyname VARCHAR(50))
BEGIN
  DELETE FROM currency;
  INSERT INTO currency (currencyid, currencyname) VALUES (pcurrencyid, pcurrencyname);
END //
DELIMITER ;
