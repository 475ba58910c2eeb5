DELIMITER //
CREATE PROCEDURE deletefreightcurrency(IN pfreightcurrencyid INT)
BEGIN
  DELETE FROM freightcurrencies WHERE freightcurrencyid = pfreightcurrencyid;
END //
DELIMITER ;
