DELIMITER //
-- A vendor's statement for the period: each bill (Cr, what is owed) and each payment on a bill (Dr), with the running
-- balance still owed counted from the vendor's first bill.
CREATE PROCEDURE selectVendorTransactions(IN pdatefrom DATE, IN pdateto DATE, IN pVendorID INT)
BEGIN
  SELECT m.DatePaid, m.TransactionDescription, m.ClientName, m.Dr, m.Cr, m.Balance, m.DrName, m.CrName, m.Currencyname
  FROM (
    SELECT s.*, SUM(s.Cr - s.Dr) OVER (ORDER BY s.DatePaid, s.ord, s.id ROWS UNBOUNDED PRECEDING) Balance
    FROM (
      SELECT b.billdate DatePaid, CONCAT('BILL ', b.billinvoicenumber, ' ', b.billDescription) TransactionDescription, IFNULL(sa.shippingagentname, '') ClientName,
        0 Dr, b.billamount Cr, b.DrAccountName DrName, b.CrAccountName CrName, IFNULL(fc.currencysymbol, '') Currencyname, 0 ord, b.billid id
      FROM bills b LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyId
      WHERE b.vendorid = pVendorID AND b.billdate <= pdateto
      UNION ALL
      SELECT DATE(p.DatePaid), CONCAT('PAYMENT BILL ', b.billinvoicenumber, IF(p.ChequeNo = '', '', CONCAT(' CHQ ', p.ChequeNo))), IFNULL(sa.shippingagentname, ''),
        p.amountpaid, 0, b.CrAccountName, p.CrAccountName, IFNULL(fc.currencysymbol, ''), 1, p.id
      FROM billpayments p JOIN bills b ON b.billid = p.billid LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
        LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyId
      WHERE b.vendorid = pVendorID AND DATE(p.DatePaid) <= pdateto) s) m
  WHERE m.DatePaid >= pdatefrom
  ORDER BY m.DatePaid, m.ord, m.id;
END //
DELIMITER ;
