DELIMITER //
CREATE PROCEDURE addsupplementaryinvoiceTransport(IN pinvoiceid INT, IN psupplementary TINYINT)
BEGIN
  UPDATE clientinvoices SET supplementary = IF(psupplementary, 1, 0) WHERE clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
