DELIMITER //
CREATE PROCEDURE addclientinvoicedetailCurrency(IN pchargeid INT, IN pchargetype VARCHAR(20), IN pDetailDescription VARCHAR(500), IN pchargeamount DECIMAL(16,2),
  IN pchargetax DECIMAL(16,2), IN pchargeLevy DECIMAL(16,2), IN pinvoiceid INT, IN pChargeRate DECIMAL(16,2), IN phouseid INT, IN pQty DECIMAL(16,2), IN pTaxTableID INT)
BEGIN
  INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy, ChargeRate, houseid, Qty, TaxTableID)
  VALUES (pinvoiceid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pDetailDescription, ''), pchargeamount, pchargetax, pchargeLevy, IFNULL(pChargeRate, 0), phouseid,
    IFNULL(pQty, 1), IFNULL(pTaxTableID, 0));
  -- The invoice reaches the books again (rule in postClientInvoice).
  CALL postClientInvoice(pinvoiceid);
END //
DELIMITER ;
