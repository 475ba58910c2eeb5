DELIMITER //
-- The day book's BL expenses paid to a shipping agent (masterexpenses of vendor type 'a') dated the day, one row a charge.
CREATE PROCEDURE rptDayBookSelectMasterExpenseShippingAgent(IN pdate DATE)
BEGIN
  SELECT m.masterexpenseid, m.masterinvoicenumber, m.masterinvoicedate, IFNULL(sa.shippingagentname, '') vendor,
    IFNULL(ch.chargename, d.Description) chargename, d.masterchargeamount
  FROM masterexpenses m INNER JOIN masterexpensesdetails d ON d.masterinvoiceid = m.masterexpenseid
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = m.vendorid
  WHERE m.vendortype = 'a' AND m.masterinvoicedate = pdate ORDER BY m.masterexpenseid, d.masterinvoicedetailid;
END //
DELIMITER ;
