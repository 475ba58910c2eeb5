DELIMITER //
-- Transactions from Freight: office spending and fee transfers paid out of freight money in the period.
CREATE PROCEDURE selectFreightFeeExpenses(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IF(p.PaymentType = 'FEE', 'Fee Transfer', p.AccountName) chargename, IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(fc.freightcurrency, '') freightcurrency,
    IFNULL(fc.exchangerate, 1) ExchangeRate, p.amountpaid currencyAmount, IF(p.paymentmode = 'CASH', p.amountpaid, 0) Cash, IF(p.paymentmode = 'CASH', 0, p.amountpaid) bank,
    p.Description, p.paymentmode, p.datepaid, p.amountpaid, p.PaymentType ChargeType
  FROM freightpayments p LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = p.CurrencyID
  WHERE p.PaymentType IN ('EXPENSE', 'FEE') AND DATE(p.datepaid) BETWEEN pdatefrom AND pdateto
  ORDER BY p.datepaid, p.paymentid;
END //
DELIMITER ;
