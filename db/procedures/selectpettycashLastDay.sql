DELIMITER //
CREATE PROCEDURE selectpettycashLastDay(IN pCurrencyId INT)
BEGIN
  SELECT MAX(expensedate) expensedate FROM pettycashtransactions WHERE CurrencyId = pCurrencyId;
END //
DELIMITER ;
