DELIMITER //
-- The BL expenses (masterexpenses) paid to a shipping agent in the period, one row a charge: every agent's (pall 'all' or 'allA') or the one picked.
CREATE PROCEDURE selectAgentLedger(IN pdatefrom DATE, IN pdateto DATE, IN pvendorid INT, IN pall VARCHAR(10))
BEGIN
  SELECT IFNULL(ch.chargename, d.Description) chargename, m.masterinvoiceamount, m.masterinvoicenumber, m.masterinvoicedate, m.chequenumber, d.masterchargeamount,
    IFNULL(sa.shippingagentname, '') shippingagentname, m.amountreimbursed, IFNULL(om.BillOfLading, m.BillOfLading) BillofLading, IFNULL(c.clientname, '') Clientname
  FROM masterexpenses m INNER JOIN masterexpensesdetails d ON d.masterinvoiceid = m.masterexpenseid
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid LEFT JOIN oceanmasters om ON om.oceanmasterid = m.masterid
    LEFT JOIN clients c ON c.ClientId = m.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.vendorid AND m.vendortype = 's'
    LEFT JOIN shippingagents sa ON sa.shippingagentid = m.vendorid AND m.vendortype = 'a'
  WHERE m.masterinvoicedate BETWEEN pdatefrom AND pdateto AND (m.vendortype = 'a' AND (pall IN ('all', 'allA') OR m.vendorid = pvendorid))
  ORDER BY m.masterinvoicedate, m.masterexpenseid, d.masterinvoicedetailid;
END //
DELIMITER ;
