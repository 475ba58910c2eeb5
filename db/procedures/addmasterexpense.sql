DELIMITER //
CREATE PROCEDURE addmasterexpense(IN pinvoicenumber VARCHAR(100), IN pmasterid INT, IN puserid INT, IN pvendortype CHAR(1), IN pvendorid INT, OUT pmasterexpenseid INT)
BEGIN
  INSERT INTO masterexpenses (masterinvoicenumber, masterid, userid, vendortype, vendorid, masterinvoicedate)
  VALUES (IFNULL(pinvoicenumber, ''), IFNULL(pmasterid, 0), IFNULL(puserid, 0), IFNULL(pvendortype, 'a'), IFNULL(pvendorid, 0), CURDATE());
  SET pmasterexpenseid = LAST_INSERT_ID();
END //
DELIMITER ;
