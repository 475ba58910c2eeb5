DELIMITER //
-- The client list report. ptype picks the clients (All, with a TIN, with a phone, Recent: invoiced
-- in the last six months). With dates given ("Date Cleared Period") only the clients whose BL was
-- delivered (cleared) in that period are listed.
CREATE PROCEDURE rptClientList(IN ptype VARCHAR(20), IN pStartDate DATE, IN pEndDate DATE)
BEGIN
  SELECT c.ClientId, c.clientnumber, c.clientemail, c.clientfax, c.clientphone, c.clientpostcode, c.clientcountry, c.clientcity, c.clientaddress, c.clientname, c.TIN
  FROM clients c
  WHERE (ptype = 'All'
    OR (ptype = 'TIN' AND IFNULL(c.TIN, '') <> '')
    OR (ptype = 'Phone' AND IFNULL(c.clientphone, '') <> '')
    OR (ptype = 'Recent' AND EXISTS (SELECT 1 FROM clientinvoices ci WHERE ci.clientid = c.ClientId AND ci.invoicedate >= DATE_SUB(CURDATE(), INTERVAL 6 MONTH))))
    AND (pStartDate IS NULL OR EXISTS (SELECT 1 FROM norrarix n INNER JOIN trackingrelease r ON r.norrarixid = n.norrarixid
      WHERE n.clientid = c.ClientId AND DATE(r.datedelivered) BETWEEN pStartDate AND pEndDate))
  ORDER BY c.clientname;
END //
DELIMITER ;
