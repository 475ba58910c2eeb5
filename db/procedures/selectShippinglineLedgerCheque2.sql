DELIMITER //
-- The disbursements (BL expenses, masterexpenses) of the period with their cheque numbers, one row a charge: all of them (pall 'all'), every agent's ('allA') or line's ('allS'), or those of the vendor picked (ptype 'a' agent, 's' line).
CREATE PROCEDURE selectShippinglineLedgerCheque2(IN pdatefrom DATE, IN pdateto DATE, IN pvendorid INT, IN pall VARCHAR(10), IN ptype CHAR(1))
BEGIN
  SELECT IFNULL(ch.chargename, d.Description) chargename, m.masterinvoiceamount, m.masterinvoicenumber, m.masterinvoicedate, m.chequenumber, d.masterchargeamount,
    IF(m.vendortype = 's', IFNULL(sl.shippinglinename, ''), IFNULL(sa.shippingagentname, '')) shippinglinename, m.amountreimbursed, IFNULL(om.BillOfLading, m.BillOfLading) BillofLading, IFNULL(c.clientname, '') Clientname
  FROM masterexpenses m INNER JOIN masterexpensesdetails d ON d.masterinvoiceid = m.masterexpenseid
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid LEFT JOIN oceanmasters om ON om.oceanmasterid = m.masterid
    LEFT JOIN clients c ON c.ClientId = m.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.vendorid AND m.vendortype = 's'
    LEFT JOIN shippingagents sa ON sa.shippingagentid = m.vendorid AND m.vendortype = 'a'
  WHERE m.masterinvoicedate BETWEEN pdatefrom AND pdateto AND (pall = 'all' OR (pall = 'allA' AND m.vendortype = 'a') OR (pall = 'allS' AND m.vendortype = 's') OR (m.vendortype = ptype AND m.vendorid = pvendorid))
  ORDER BY m.masterinvoicedate, m.masterexpenseid, d.masterinvoicedetailid;
END //
DELIMITER ;
