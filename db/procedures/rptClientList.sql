DELIMITER //
CREATE PROCEDURE rptClientList(IN ptype VARCHAR(20), IN pStartDate DATE, IN pEndDate DATE)
BEGIN
  SELECT c.ClientId, c.clientnumber, c.clientemail, c.clientfax, c.clientphone, c.clientpostcode, c.clientcountry, c.clientcity, c.clientaddress, c.clientname, c.TIN
  FROM clients c
  WHERE ptype = 'All'
    OR (ptype = 'TIN' AND IFNULL(c.TIN, '') <> '')
    OR (ptype = 'Phone' AND IFNULL(c.clientphone, '') <> '')
    OR (ptype = 'Recent' AND EXISTS (SELECT 1 FROM clientinvoices ci WHERE ci.clientid = c.ClientId AND DATE(ci.invoicedate) BETWEEN pStartDate AND pEndDate))
  ORDER BY c.clientname;
END //
DELIMITER ;
