DELIMITER //
CREATE PROCEDURE selectTotalClientInvoice(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(c.clientnumber, '') clientnumber, IFNULL(c.clientname, '') clientname, SUM(ci.invoiceamount) amount
  FROM clientinvoices ci LEFT JOIN clients c ON c.ClientId = ci.clientid
  WHERE DATE(ci.invoicedate) BETWEEN pdatefrom AND pdateto
  GROUP BY ci.clientid, c.clientnumber, c.clientname
  ORDER BY amount DESC;
END //
DELIMITER ;
