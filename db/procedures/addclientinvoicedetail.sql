DELIMITER //
CREATE PROCEDURE addclientinvoicedetail(IN pchargeid INT, IN pchargetype VARCHAR(20), IN phouseid INT, IN pchargeamount DECIMAL(16,2), IN pchargetax DECIMAL(16,2),
  IN pchargeLevy DECIMAL(16,2), IN pinvoiceid INT, IN pTaxTableID INT, IN pDetailDescription VARCHAR(500))
BEGIN
  INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy, houseid, TaxTableID)
  VALUES (pinvoiceid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pDetailDescription, ''), pchargeamount, pchargetax, pchargeLevy, phouseid, pTaxTableID);
  -- The invoice reaches the books again (rule in postClientInvoice).
  CALL postClientInvoice(pinvoiceid);
END //
DELIMITER ;
