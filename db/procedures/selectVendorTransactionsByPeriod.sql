DELIMITER //
-- A vendor's bills and payments in the period (vendor center), each with the entry the books hold for it.
CREATE PROCEDURE selectVendorTransactionsByPeriod(IN pdateFrom DATE, IN pdateTo DATE, IN pVendorId INT)
BEGIN
  SELECT IFNULL(t.transactionID, 0) transactionID, m.AmountPaid, m.DatePaid, m.transactionDescription, IFNULL(t.transactionNumber, '') transactionNumber,
    m.receiptNumber, m.Paymentmode, IFNULL(fc.currencysymbol, '') CurrencySymbol, m.AccountNAme
  FROM (
    SELECT CONCAT('BILL-', b.billid) k, b.billamount AmountPaid, b.billdate DatePaid, CONCAT('BILL ', b.billinvoicenumber, ' ', b.billDescription) transactionDescription,
      b.billinvoicenumber receiptNumber, 'Bill' Paymentmode, b.CurrencyId, b.DrAccountName AccountNAme
    FROM bills b WHERE b.vendorid = pVendorId AND b.billdate BETWEEN pdateFrom AND pdateTo
    UNION ALL
    SELECT CONCAT('BILLPAY-', p.id), p.amountpaid, DATE(p.DatePaid), CONCAT('PAYMENT BILL ', b.billinvoicenumber), p.ChequeNo, IF(p.ChequeNo = '', 'Cash', 'Cheque'),
      b.CurrencyId, p.CrAccountName
    FROM billpayments p JOIN bills b ON b.billid = p.billid WHERE b.vendorid = pVendorId AND DATE(p.DatePaid) BETWEEN pdateFrom AND pdateTo) m
    LEFT JOIN transactions t ON t.EntryKey = m.k
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = m.CurrencyId
  ORDER BY m.DatePaid;
END //
DELIMITER ;
