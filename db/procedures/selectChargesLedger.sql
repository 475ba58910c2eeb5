DELIMITER //
-- The client's invoice lines of the charge (pChargeid 0: every charge) dated in the period.
CREATE PROCEDURE selectChargesLedger(IN pdate1 DATE, IN pdate2 DATE, IN pclientid INT, IN pChargeid INT)
BEGIN
  SELECT IFNULL(ch.chargename, d.DetailDescription) chargename, d.chargeamount, IFNULL(c.clientname, '') clientname, i.invoicenumber, i.invoicedate, d.chargetax
  FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid
    LEFT JOIN charges ch ON ch.chargeid = d.chargeid LEFT JOIN clients c ON c.ClientId = i.clientid
  WHERE DATE(i.invoicedate) BETWEEN pdate1 AND pdate2 AND i.clientid = pclientid AND (IFNULL(pChargeid, 0) = 0 OR d.chargeid = pChargeid)
  ORDER BY i.invoicedate, i.invoicenumber, d.invoicedetailid;
END //
DELIMITER ;
