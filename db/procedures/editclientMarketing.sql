DELIMITER //
-- Marketing, New Client > Edit: the company's client (clients, which the marketing screens read) changed as editclient changes one.
CREATE PROCEDURE editclientMarketing(IN pclientid INT, IN pname VARCHAR(200), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN ppostcode VARCHAR(50),
  IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN pfax VARCHAR(100), IN pcountry VARCHAR(100), IN pclientnumber VARCHAR(50), IN pTIN VARCHAR(50))
BEGIN
  UPDATE clients SET clientname = pname, clientaddress = paddress, clientcity = pcity, clientpostcode = ppostcode, clientemail = pemail, clientphone = pphone,
    clientfax = pfax, clientcountry = pcountry, clientnumber = IFNULL(NULLIF(pclientnumber, ''), clientnumber), TIN = pTIN
  WHERE ClientId = pclientid;
END //
DELIMITER ;
