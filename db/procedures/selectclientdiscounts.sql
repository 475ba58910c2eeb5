DELIMITER //
-- The discounts given on an invoice.
CREATE PROCEDURE selectclientdiscounts(IN pinvoiceid INT)
BEGIN
  SELECT clientdiscountid discountid, discountamount, discountdatepaid FROM clientdiscounts WHERE invoiceid = pinvoiceid ORDER BY discountdatepaid, clientdiscountid;
END //
DELIMITER ;
