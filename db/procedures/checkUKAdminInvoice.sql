DELIMITER //
-- The admin fee invoice of this type already made for the month of pDate (NULL when none).
CREATE PROCEDURE checkUKAdminInvoice(IN pInvType VARCHAR(50), IN pDate DATE, OUT pinvoiceid INT)
BEGIN
  SET pinvoiceid = (SELECT MAX(freightinvoiceid) FROM freightinvoices
    WHERE InvoiceType = pInvType AND YEAR(FeeDate) = YEAR(pDate) AND MONTH(FeeDate) = MONTH(pDate));
END //
DELIMITER ;
