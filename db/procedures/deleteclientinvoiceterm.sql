DELIMITER //
CREATE PROCEDURE deleteclientinvoiceterm(IN pclientinvoicetermid INT)
BEGIN
  DELETE FROM clientinvoiceterms WHERE termid = pclientinvoicetermid;
END //
DELIMITER ;
