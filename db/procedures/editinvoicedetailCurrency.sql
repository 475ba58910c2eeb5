DELIMITER //
-- Saves one line of a Qty invoice being updated: a line with no id yet (added during the update) is inserted. The invoice's
-- entry in the books follows (rule in postClientInvoice).
CREATE PROCEDURE editinvoicedetailCurrency(IN pInvoiceDetailId INT, IN pchargeid INT, IN pchargetype VARCHAR(20), IN pDetailDescription VARCHAR(500),
  IN pchargeamount DECIMAL(16,2), IN pchargetax DECIMAL(16,2), IN pchargeLevy DECIMAL(16,2), IN pinvoiceid INT, IN pChargeRate DECIMAL(16,2), IN phouseid INT,
  IN pQty DECIMAL(16,2), IN pTaxTableID INT)
BEGIN
  IF IFNULL(pInvoiceDetailId, 0) = 0 THEN
    INSERT INTO clientinvoicedetails (invoiceid, chargeid, chargetype, DetailDescription, chargeamount, chargetax, chargeLevy, ChargeRate, houseid, Qty, TaxTableID)
    VALUES (pinvoiceid, pchargeid, IFNULL(pchargetype, ''), IFNULL(pDetailDescription, ''), pchargeamount, pchargetax, pchargeLevy, IFNULL(pChargeRate, 0), phouseid,
      IFNULL(pQty, 1), IFNULL(pTaxTableID, 0));
  ELSE
    UPDATE clientinvoicedetails SET chargeid = pchargeid, chargetype = IFNULL(pchargetype, ''), DetailDescription = IFNULL(pDetailDescription, ''),
      chargeamount = pchargeamount, chargetax = pchargetax, chargeLevy = pchargeLevy, ChargeRate = IFNULL(pChargeRate, 0), Qty = IFNULL(pQty, 1),
      TaxTableID = IFNULL(pTaxTableID, 0)
    WHERE invoicedetailid = pInvoiceDetailId;
  END IF;
  CALL postClientInvoice(pinvoiceid);
END //
DELIMITER ;
