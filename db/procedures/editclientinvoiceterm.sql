DELIMITER //
CREATE PROCEDURE editclientinvoiceterm(IN ptermid INT, IN pTermName VARCHAR(100), IN pdescription VARCHAR(500), IN pNoOfDays SMALLINT)
BEGIN
  UPDATE clientinvoiceterms SET termName = pTermName, description = IFNULL(pdescription, ''), NoOfDays = pNoOfDays WHERE termid = ptermid;
END //
DELIMITER ;
