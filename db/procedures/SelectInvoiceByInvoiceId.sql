DELIMITER //
CREATE PROCEDURE SelectInvoiceByInvoiceId(IN pInvoiceId INT)
BEGIN
  SELECT ci.clientinvoiceid invoiceId, ci.invoiceamount, ci.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading, ci.clientid,
    IFNULL(c.clientname, '') clientname, ci.userid, ci.invoicenumber, ci.invoicedate, ci.invoicenotes,
    IF(ci.totalamountpaid >= ci.invoiceamount - ci.discountamount, 'PAID', 'UNPAID') invoicestatus, ci.totalamountpaid,
    ci.invoiceamount - ci.discountamount - ci.totalamountpaid amountdue, ci.InvoiceType, IFNULL(t.termName, '') TermName, ci.WHT WithholdingTax,
    ci.freightcurrencyid CurrencyId, ci.currencyrate TransExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol, ci.discountamount,
    IFNULL(cp.contactname, '') ContactName, ci.TermsOfSale, IFNULL(b.bankname, '') BankName
  FROM clientinvoices ci
    LEFT JOIN norrarix n ON n.norrarixid = ci.houseid
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN clientinvoiceterms t ON t.termid = ci.termid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
    LEFT JOIN clientcontactpersons cp ON cp.contactpersonid = ci.ContactPersonId
    LEFT JOIN banks b ON b.bankid = ci.BankId
  WHERE ci.clientinvoiceid = pInvoiceId;
END //
DELIMITER ;
