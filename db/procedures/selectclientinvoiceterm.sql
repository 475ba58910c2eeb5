DELIMITER //
-- ptermid 0 lists every term, another id only that term.
CREATE PROCEDURE selectclientinvoiceterm(IN ptermid INT)
BEGIN
  SELECT termid, termName, description, NoOfDays FROM clientinvoiceterms
  WHERE IFNULL(ptermid, 0) = 0 OR termid = ptermid ORDER BY NoOfDays, termName;
END //
DELIMITER ;
