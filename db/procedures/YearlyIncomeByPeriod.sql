DELIMITER //
CREATE PROCEDURE YearlyIncomeByPeriod(IN pDate1 DATE, IN pDate2 DATE)
BEGIN
  SELECT d.chargeid, IFNULL(c.chargename, '') ChargeName, SUM(d.chargeamount) IncomeAmount, YEAR(ci.invoicedate) Yrclrd
  FROM clientinvoicedetails d
    INNER JOIN clientinvoices ci ON ci.clientinvoiceid = d.invoiceid
    LEFT JOIN charges c ON c.chargeid = d.chargeid
  WHERE DATE(ci.invoicedate) BETWEEN pDate1 AND pDate2
  GROUP BY d.chargeid, c.chargename, YEAR(ci.invoicedate)
  ORDER BY Yrclrd, ChargeName;
END //
DELIMITER ;
