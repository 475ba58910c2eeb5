DELIMITER //
-- A charge line of a transport invoice; its trip counts as invoiced. Transport invoices are client invoices of
-- InvoiceType TRANSPORT raised on a log book trip (logID); they reach the books as every invoice does
-- (postClientInvoice).
CREATE PROCEDURE addclientinvoicedetailTransport(IN pchargeid INT, IN pchargetype VARCHAR(20), IN pclientid INT, IN pchargeamount DECIMAL(16,2), IN pchargetax DECIMAL(16,2), IN pchargeLevy DECIMAL(16,2),
  IN pinvoiceid INT, IN pChargeRate DECIMAL(16,2), IN pTaxTableID INT, IN pDetailDescription VARCHAR(500), IN pQty DECIMAL(16,2))
BEGIN
  INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy, ChargeRate, Qty, TaxTableID)
  VALUES (pinvoiceid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pDetailDescription, ''), pchargeamount, pchargetax, pchargeLevy, IFNULL(pChargeRate, 0), IFNULL(pQty, 1), pTaxTableID);
  UPDATE logbook SET Invoiced = 1 WHERE logID = (SELECT logID FROM clientinvoices WHERE clientinvoiceid = pinvoiceid);
  CALL postClientInvoice(pinvoiceid);
END //
DELIMITER ;
