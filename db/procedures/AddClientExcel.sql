DELIMITER //
-- Add Multiple Clients: a client read from the spreadsheet, as addclient adds one, with its contact person when the
-- row names one (clientcontactpersons).
CREATE PROCEDURE AddClientExcel(IN pname VARCHAR(200), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pcountry VARCHAR(100), IN ppostcode VARCHAR(50),
  IN pphone VARCHAR(100), IN pfax VARCHAR(100), IN pemail VARCHAR(150), IN pcontactname VARCHAR(200), IN pcontactposition VARCHAR(100), IN pcontactnumber VARCHAR(100))
BEGIN
  DECLARE vid INT;
  INSERT INTO clients (clientname, clientaddress, clientcity, clientemail, clientphone, clientpostcode, clientfax, clientcountry)
  VALUES (UPPER(IFNULL(pname, '')), UPPER(IFNULL(paddress, '')), UPPER(IFNULL(pcity, '')), IFNULL(pemail, ''), IFNULL(pphone, ''), IFNULL(ppostcode, ''), IFNULL(pfax, ''), IFNULL(pcountry, ''));
  SET vid = LAST_INSERT_ID();
  IF IFNULL(pcontactname, '') <> '' THEN
    INSERT INTO clientcontactpersons (clientid, contactname, contactposition, contactNumber) VALUES (vid, pcontactname, IFNULL(pcontactposition, ''), IFNULL(pcontactnumber, ''));
  END IF;
END //
DELIMITER ;
