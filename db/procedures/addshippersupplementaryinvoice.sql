DELIMITER //
CREATE PROCEDURE addshippersupplementaryinvoice(IN pinvoiceid1 INT, IN psupplementary TINYINT(1))
BEGIN
  UPDATE shipperinvoices SET supplementary = IF(psupplementary, 1, NULL) WHERE shipperinvoiceid = pinvoiceid1;
END //
DELIMITER ;
