DELIMITER //
CREATE PROCEDURE addclient(IN pname VARCHAR(200), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN ppostcode VARCHAR(50), IN pfax VARCHAR(100), IN pcountry VARCHAR(100), IN pClientType VARCHAR(50), IN pUserID INT, IN pTIN VARCHAR(50))
BEGIN
  INSERT INTO clients (clientname, clientaddress, clientcity, clientemail, clientphone, clientpostcode, clientfax, clientcountry, ClientType, UserID, TIN) VALUES (pname, paddress, pcity, pemail, pphone, ppostcode, pfax, pcountry, pClientType, pUserID, pTIN);
END
 //
DELIMITER ;
