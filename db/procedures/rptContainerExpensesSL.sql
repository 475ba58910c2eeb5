DELIMITER //
-- The BL expenses paid to shipping lines (masterexpenses of vendor type 's') on the masters that carry the container, one row a charge.
CREATE PROCEDURE rptContainerExpensesSL(IN pcontainer VARCHAR(100))
BEGIN
  SELECT m.masterinvoicedate, m.masterinvoicenumber, IFNULL(ch.chargename, d.Description) chargename, IFNULL(sl.shippinglinename, '') Payee, d.masterchargeamount
  FROM masterexpenses m INNER JOIN masterexpensesdetails d ON d.masterinvoiceid = m.masterexpenseid
    INNER JOIN oceanmasters om ON om.oceanmasterid = m.masterid
    LEFT JOIN charges ch ON ch.chargeid = d.masterchargeid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.vendorid
  WHERE m.vendortype = 's' AND TRIM(pcontainer) <> '' AND (om.ContainerNumber = TRIM(pcontainer)
    OR EXISTS (SELECT 1 FROM shipmentcontainers sc WHERE sc.oceanmasterid = om.oceanmasterid AND sc.containerNumber = TRIM(pcontainer)))
  ORDER BY m.masterinvoicedate, m.masterexpenseid, d.masterinvoicedetailid;
END //
DELIMITER ;
