DELIMITER //
CREATE PROCEDURE editForexRate(IN pfreightcurrencyid INT, IN pexchangerate DECIMAL(14,6))
BEGIN
  UPDATE freightcurrencies SET exchangerate = pexchangerate, freightcurrencystamp = NOW() WHERE freightcurrencyid = pfreightcurrencyid;
END //
DELIMITER ;
