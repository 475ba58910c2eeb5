DELIMITER //
-- Marketing, New Client (AddClientsMarketing): a client met by marketing is a client of the company (the marketing
-- screens read the clients), entered as addclient enters one.
CREATE PROCEDURE addclientMarketing(IN pname VARCHAR(200), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN ppostcode VARCHAR(50), IN pfax VARCHAR(100), IN pcountry VARCHAR(100), IN pClientType VARCHAR(50), IN pUserID INT, IN pTIN VARCHAR(50))
BEGIN
  INSERT INTO clients (clientname, clientaddress, clientcity, clientemail, clientphone, clientpostcode, clientfax, clientcountry, ClientType, UserID, TIN) VALUES (pname, paddress, pcity, pemail, pphone, ppostcode, pfax, pcountry, IFNULL(pClientType, ''), pUserID, pTIN);
END //
DELIMITER ;
