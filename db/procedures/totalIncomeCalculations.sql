DELIMITER //
-- The period's income billed: the amounts (before tax) of every client invoice line.
CREATE PROCEDURE totalIncomeCalculations(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT CAST(IFNULL(SUM(d.chargeamount), 0) AS CHAR) totalIncome
  FROM clientinvoicedetails d INNER JOIN clientinvoices i ON i.clientinvoiceid = d.invoiceid WHERE DATE(i.invoicedate) BETWEEN pdatefrom AND pdateto;
END //
DELIMITER ;
