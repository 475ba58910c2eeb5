DELIMITER //
-- The shipper's balance around the statement's period: debits are its invoices, credits the payments (with the
-- deposits used on them) and deposits it made. Balance forward is before pdatefrom, balance as at is up to pdateto,
-- each given on its debit (DB) or credit (CR) side; totaldebit/totalcredit are the period's; totalamountdue is what its
-- invoices up to pdateto still owe and totalamountpaidtodate what it has paid on them.
CREATE PROCEDURE ShipperBalance(IN pdatefrom DATE, IN pdateto DATE, IN pshippingagentid INT, OUT pBalanceForwardDB DECIMAL(16,2), OUT pBalanceForwardCR DECIMAL(16,2),
  OUT pBalanceAsAtDB DECIMAL(16,2), OUT pBalanceAsAtCR DECIMAL(16,2), OUT totalamountdue DECIMAL(16,2), OUT totalamountpaidtodate DECIMAL(16,2),
  OUT totaldebit DECIMAL(16,2), OUT totalcredit DECIMAL(16,2))
BEGIN
  DECLARE dBefore, cBefore, dUpTo, cUpTo DECIMAL(16,2) DEFAULT 0;
  SELECT IFNULL(SUM(IF(DATE(invoicedate) < pdatefrom, invoiceamount, 0)), 0), IFNULL(SUM(IF(DATE(invoicedate) <= pdateto, invoiceamount, 0)), 0),
    IFNULL(SUM(IF(DATE(invoicedate) <= pdateto, invoiceamount - totalamountpaid, 0)), 0), IFNULL(SUM(IF(DATE(invoicedate) <= pdateto, totalamountpaid, 0)), 0)
    INTO dBefore, dUpTo, totalamountdue, totalamountpaidtodate FROM shipperinvoices WHERE shipperid = pshippingagentid;
  SELECT IFNULL(SUM(IF(DATE(m.d) < pdatefrom, m.amt, 0)), 0), IFNULL(SUM(IF(DATE(m.d) <= pdateto, m.amt, 0)), 0) INTO cBefore, cUpTo
  FROM (SELECT sp.datepaid d, sp.amountpaid amt FROM shipperpayments sp JOIN shipperinvoices si ON si.shipperinvoiceid = sp.invoiceid WHERE si.shipperid = pshippingagentid
        UNION ALL SELECT creditdatepaid, creditamount FROM shippercreditpayments WHERE shippingagentid = pshippingagentid
        UNION ALL SELECT datepaid, -amountpaid FROM shippingagentrefundpayments WHERE shippingagentid = pshippingagentid) m;
  SET pBalanceForwardDB = GREATEST(dBefore - cBefore, 0), pBalanceForwardCR = GREATEST(cBefore - dBefore, 0);
  SET pBalanceAsAtDB = GREATEST(dUpTo - cUpTo, 0), pBalanceAsAtCR = GREATEST(cUpTo - dUpTo, 0);
  SET totaldebit = dUpTo - dBefore, totalcredit = cUpTo - cBefore;
END //
DELIMITER ;
