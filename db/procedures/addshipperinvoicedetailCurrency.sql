DELIMITER //
CREATE PROCEDURE addshipperinvoicedetailCurrency(IN pchargeid INT, IN pchargetype VARCHAR(20), IN pchargeamount DECIMAL(16,2), IN pchargetax DECIMAL(16,2),
  IN pinvoiceid INT, IN pChargeRate DECIMAL(16,2), IN pQty INT)
BEGIN
  INSERT INTO shipperinvoicedetails (invoiceid, chargeid, chargetype, chargeamount, chargetax, ChargeRate, Qty)
  VALUES (pinvoiceid, IFNULL(pchargeid, 0), IFNULL(pchargetype, ''), IFNULL(pchargeamount, 0), IFNULL(pchargetax, 0), IFNULL(pChargeRate, 0), IFNULL(pQty, 0));
END //
DELIMITER ;
