DELIMITER //
CREATE PROCEDURE selectbankInvoice()
BEGIN
  SELECT b.bankName, b.AccountNo, b.Branch, b.SwiftCode, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM banks b LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE b.ShowOnInvoice = 1
  ORDER BY b.bankname;
END //
DELIMITER ;
