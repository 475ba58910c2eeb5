DELIMITER //
CREATE PROCEDURE selectclientsMarketing()
BEGIN
  SELECT ClientId, clientname, clientaddress, clientcity, clientpostcode, clientemail, clientphone, clientfax, clientcountry, clientnumber, TIN
  FROM clients ORDER BY clientname;
END //
DELIMITER ;
