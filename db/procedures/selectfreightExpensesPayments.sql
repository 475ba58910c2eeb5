DELIMITER //
-- The office spending paid out of freight money on the day.
CREATE PROCEDURE selectfreightExpensesPayments(IN pDate DATETIME)
BEGIN
  SELECT p.paymentid, p.amountpaid, p.datepaid, p.userid paymentuserid, IFNULL(u.fullname, '') FullName, p.paymentmode, p.CurrencyID, IFNULL(fc.currencysymbol, '') CurrencySymbol,
    p.DrAccountID AccountID, p.AccountName, p.Description
  FROM freightpayments p
    LEFT JOIN users u ON u.userid = p.userid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = p.CurrencyID
  WHERE p.PaymentType = 'EXPENSE' AND DATE(p.datepaid) = DATE(pDate)
  ORDER BY p.paymentid;
END //
DELIMITER ;
