DELIMITER //
CREATE PROCEDURE deleteUKAdminFeeInvoice(IN pinvoiceid INT)
BEGIN
  DELETE FROM freightinvoices WHERE freightinvoiceid = pinvoiceid AND FeeDate IS NOT NULL;
END //
DELIMITER ;
