DELIMITER //
-- The BL expenses paid to shipping agents in cash (no cheque) in the period, one row a charge: every agent's (pall 'all'
-- or 'allA') or the one picked.
CREATE PROCEDURE selectAgentCashLedger(IN pdatefrom DATE, IN pdateto DATE, IN pvendorid INT, IN pall VARCHAR(10))
BEGIN
  SELECT IFNULL(ch.chargename, d.Description) chargename, m.masterinvoiceamount, m.masterinvoicenumber, m.masterinvoicedate, m.chequenumber, d.masterchargeamount,
    IF(m.paymode = '', 'Cash', m.paymode) cashtranstype, d.masterchargeamount cashtransamount, IFNULL(sa.shippingagentname, '') shippingagentname
  FROM masterexpenses m INNER JOIN masterexpensesdetails d ON d.masterinvoiceid = m.masterexpenseid
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid LEFT JOIN shippingagents sa ON sa.shippingagentid = m.vendorid
  WHERE m.vendortype = 'a' AND m.chequenumber = '' AND m.masterinvoicedate BETWEEN pdatefrom AND pdateto AND (pall IN ('all', 'allA') OR m.vendorid = pvendorid)
  ORDER BY m.masterinvoicedate, m.masterexpenseid, d.masterinvoicedetailid;
END //
DELIMITER ;
