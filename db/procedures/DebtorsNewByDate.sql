DELIMITER //
-- Debtors for invoices of the period: what each customer still owes on the invoices dated pdatefrom to pdateto, as
-- DebtorsNew gives it over all invoices.
CREATE PROCEDURE DebtorsNewByDate(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(c.clientname, '') Clientname, IFNULL(c.clientphone, '') ClientPhone,
    SUM(ci.invoiceamount - ci.discountamount - ci.totalamountpaid) AmountDue, SUM(ci.totalamountpaid) AmountPaid, IFNULL(fc.currencysymbol, '') currencysymbol,
    SUM(ci.invoiceamount) invoiceamount, SUM(ci.totalamountpaid) totalamountpaid,
    IFNULL((SELECT SUM(cr.credit) FROM clientcredits cr WHERE cr.clientid = ci.clientid), 0) credit, SUM(ci.discountamount) discountamount,
    SUM(ci.invoiceamount) dr, SUM(ci.totalamountpaid + ci.discountamount) cr
  FROM clientinvoices ci
    LEFT JOIN clients c ON c.ClientId = ci.clientid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid
  WHERE DATE(ci.invoicedate) BETWEEN pdatefrom AND pdateto
  GROUP BY ci.clientid, c.clientname, c.clientphone, fc.currencysymbol
  HAVING AmountDue > 0
  ORDER BY c.clientname;
END //
DELIMITER ;
