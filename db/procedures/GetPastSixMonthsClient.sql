DELIMITER //
-- "Load Current Clients": the clients invoiced or given a house BL in the last six months.
CREATE PROCEDURE GetPastSixMonthsClient()
BEGIN
  SELECT c.ClientId, c.clientname, c.clientaddress, c.clientcity, c.clientpostcode, c.clientemail, c.clientphone, c.clientfax,
    c.clientcountry, c.clientnumber, c.TIN
  FROM clients c
  WHERE EXISTS (SELECT 1 FROM clientinvoices ci WHERE ci.clientid = c.ClientId AND ci.invoicedate >= DATE_SUB(CURDATE(), INTERVAL 6 MONTH))
     OR EXISTS (SELECT 1 FROM norrarix n WHERE n.clientid = c.ClientId AND n.stamp >= DATE_SUB(CURDATE(), INTERVAL 6 MONTH))
  ORDER BY c.clientname;
END //
DELIMITER ;
