DELIMITER //
CREATE PROCEDURE addclientinvoice(IN phouseid INT, IN pEdit TINYINT, IN pclientid INT, IN puserid INT, OUT pinvoicenumber VARCHAR(50), OUT pinvoiceid INT)
BEGIN
  INSERT INTO clientinvoices (houseid, oceanmasterid, clientid, userid)
  VALUES (phouseid, IFNULL((SELECT oceanmasterid FROM norrarix WHERE norrarixid = phouseid), 0), pclientid, puserid);
  SET pinvoiceid = LAST_INSERT_ID();
  SET pinvoicenumber = CONCAT('INV', LPAD(pinvoiceid, 6, '0'));
  UPDATE clientinvoices SET invoicenumber = pinvoicenumber WHERE clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
