DELIMITER //
CREATE PROCEDURE addsupplementaryinvoice(IN pinvoiceid1 INT, IN psupplementary TINYINT)
BEGIN
  UPDATE clientinvoices SET supplementary = psupplementary WHERE clientinvoiceid = pinvoiceid1;
END //
DELIMITER ;
