DELIMITER //
CREATE PROCEDURE SelectOutGoingCheques(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- every payment made by cheque in the period: bills paid, customer expenses, client refunds, expenses (Cheque Payments)
  SELECT c.chequeid, c.Number, c.chequeamount, c.transaction, c.chequedate, IFNULL(b.bankname, '') bankname, IFNULL(n.HouseBillOfLading, '') HouseBillOfLading,
    IFNULL(n.norrarixid, 0) norrarixid, c.ShippingLinename, '' employeename, '' employeeLastName, IFNULL(cl.clientname, '') clientname, c.payid, c.Transno,
    c.TransType, c.CurrencyId, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM (
    SELECT bp.id chequeid, bp.ChequeNo Number, bp.amountpaid chequeamount, 'BILL PAYMENT' transaction, bp.DatePaid chequedate, bp.bankid, 0 houseid, 0 clientid,
      IFNULL(sa.shippingagentname, '') ShippingLinename, bp.billid payid, bp.id Transno, 'Bill' TransType, bp.CurrencyId
    FROM billpayments bp LEFT JOIN bills bl ON bl.billid = bp.billid LEFT JOIN shippingagents sa ON sa.shippingagentid = bl.vendorid
    WHERE bp.ChequeNo <> ''
    UNION ALL
    SELECT m.masterexpenseid, m.chequenumber, m.masterinvoiceamount, 'CUSTOMER EXPENSE', m.masterinvoicedate, m.bankID, m.houseid, m.clientid,
      IFNULL(IF(m.vendortype = 's', sl.shippinglinename, sa.shippingagentname), ''), m.masterexpenseid, m.masterexpenseid, 'Expense', m.CurrencyID
    FROM masterexpenses m LEFT JOIN shippinglines sl ON sl.shippinglineid = m.vendorid LEFT JOIN shippingagents sa ON sa.shippingagentid = m.vendorid
    WHERE m.chequenumber <> ''
    UNION ALL
    SELECT r.refundid, r.chequenumber, r.amountpaid, 'CLIENT REFUND', r.datepaid, r.bankid, r.houseid, r.clientid, '', r.refundid, r.refundid, 'Refund', r.CurrencyId
    FROM clientrefundpayments r
    WHERE r.chequenumber <> ''
    UNION ALL
    SELECT x.expensestransid, x.chequenumber, x.expenseamount, 'CHEQUE PAYMENT', x.expensedate, x.BankID, x.houseid, x.customerid,
      IFNULL(IF(x.vendortype = 's', sl.shippinglinename, sa.shippingagentname), ''), x.expensestransid, x.TransNo, 'Expense', x.CurrencyId
    FROM expensestransactions x LEFT JOIN shippinglines sl ON sl.shippinglineid = x.vendorid LEFT JOIN shippingagents sa ON sa.shippingagentid = x.vendorid
    WHERE x.chequenumber <> ''
  ) c
    LEFT JOIN banks b ON b.bankid = c.bankid
    LEFT JOIN norrarix n ON n.norrarixid = c.houseid
    LEFT JOIN clients cl ON cl.clientid = IF(c.clientid <> 0, c.clientid, n.clientid)
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = c.CurrencyId
  WHERE DATE(c.chequedate) BETWEEN pdatefrom AND pdateto
  ORDER BY c.chequedate, c.Number;
END //
DELIMITER ;
