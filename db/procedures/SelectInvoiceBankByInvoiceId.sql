DELIMITER //
CREATE PROCEDURE SelectInvoiceBankByInvoiceId(IN pInvoiceid INT)
BEGIN
  SELECT b.bankName, b.AccountNo, b.Branch, b.SwiftCode, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM clientinvoices ci
    INNER JOIN banks b ON b.CurrencyID = ci.freightcurrencyid AND b.ShowOnInvoice = 1
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyID
  WHERE ci.clientinvoiceid = pInvoiceid
  ORDER BY b.bankname;
END //
DELIMITER ;
