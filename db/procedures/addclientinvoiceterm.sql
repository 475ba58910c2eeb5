DELIMITER //
CREATE PROCEDURE addclientinvoiceterm(IN pTermName VARCHAR(100), IN pdescription VARCHAR(500), IN pNoOfDays SMALLINT)
BEGIN
  INSERT INTO clientinvoiceterms (termName, description, NoOfDays) VALUES (pTermName, IFNULL(pdescription, ''), pNoOfDays);
END //
DELIMITER ;
