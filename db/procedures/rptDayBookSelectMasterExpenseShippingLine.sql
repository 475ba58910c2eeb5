DELIMITER //
-- The day book's BL expenses paid to a shipping line (masterexpenses of vendor type 's') dated the day, one row a charge.
CREATE PROCEDURE rptDayBookSelectMasterExpenseShippingLine(IN pdate DATE)
BEGIN
  SELECT m.masterexpenseid, m.masterinvoicenumber, m.masterinvoicedate, IFNULL(sl.shippinglinename, '') vendor,
    IFNULL(ch.chargename, d.Description) chargename, d.masterchargeamount
  FROM masterexpenses m INNER JOIN masterexpensesdetails d ON d.masterinvoiceid = m.masterexpenseid
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.vendorid
  WHERE m.vendortype = 's' AND m.masterinvoicedate = pdate ORDER BY m.masterexpenseid, d.masterinvoicedetailid;
END //
DELIMITER ;
