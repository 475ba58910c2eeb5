DELIMITER //
-- P.Cash Credit Trans.: the total of the petty cash paid out in the period (selectpettycashBookByDate), one row a currency.
CREATE PROCEDURE selectpettycashBookByDateSum(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT SUM(t.expenseamount) expenseamount, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM pettycashtransactions t LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
  WHERE DATE(t.expensedate) BETWEEN pdatefrom AND pdateto AND t.account = 'cr'
  GROUP BY t.CurrencyId, fc.currencysymbol ORDER BY 2;
END //
DELIMITER ;
