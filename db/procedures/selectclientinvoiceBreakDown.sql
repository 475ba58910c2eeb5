DELIMITER //
-- The breakdown rows of an invoice (see AddClientInvoiceBreakdown).
CREATE PROCEDURE selectclientinvoiceBreakDown(IN pinvoiceid INT)
BEGIN
  SELECT BreakDownID, invoiceid, ChargeID, Percentage, Amount FROM clientinvoicebreakdowns WHERE invoiceid = pinvoiceid ORDER BY BreakDownID;
END //
DELIMITER ;
