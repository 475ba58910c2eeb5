DELIMITER //
-- Saves one line of an invoice being updated: a line that has no id yet (added during the update) is inserted.
CREATE PROCEDURE editinvoicedetail(IN pchargeid INT, IN phouseid INT, IN pchargetype VARCHAR(20), IN pchargedescription VARCHAR(500), IN pchargeamount DECIMAL(16,2),
  IN pchargetax DECIMAL(16,2), IN pinvoiceid INT, IN pchargeLevy DECIMAL(16,2), IN pTaxTableID INT, IN pinvoicedetailid INT, IN pUpdated INT)
BEGIN
  IF IFNULL(pinvoicedetailid, 0) = 0 THEN
    INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy, houseid, TaxTableID)
    VALUES (pinvoiceid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pchargedescription, ''), pchargeamount, pchargetax, pchargeLevy, phouseid, IFNULL(pTaxTableID, 0));
  ELSE
    UPDATE clientinvoicedetails SET chargeid = pchargeid, chargetype = IFNULL(pchargetype, ''), DetailDescription = IFNULL(pchargedescription, ''),
      chargeamount = pchargeamount, chargetax = pchargetax, chargeLevy = pchargeLevy, TaxTableID = IFNULL(pTaxTableID, 0)
    WHERE invoicedetailid = pinvoicedetailid;
  END IF;
  -- The invoice reaches the books again (rule in postClientInvoice).
  CALL postClientInvoice(pinvoiceid);
END //
DELIMITER ;
