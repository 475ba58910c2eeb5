DELIMITER //
CREATE PROCEDURE addsupplementaryfreightinvoice(IN pinvoiceid1 INT, IN psupplementary TINYINT)
BEGIN
  UPDATE freightinvoices SET supplementary = IF(psupplementary, 1, 0) WHERE freightinvoiceid = pinvoiceid1;
END //
DELIMITER ;
