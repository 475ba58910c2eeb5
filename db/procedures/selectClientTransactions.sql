DELIMITER //
-- A customer's statement for the period (Customer Statement): each invoice (Dr, what it asks less its discount) and
-- each receipt on an invoice (Cr, the money received and the deposit used), with the running balance still owed counted
-- from the customer's first invoice, as the vendor statement does (selectVendorTransactions).
CREATE PROCEDURE selectClientTransactions(IN pdatefrom DATE, IN pdateto DATE, IN pclientid INT)
BEGIN
  SELECT m.DatePaid, m.Details, m.RefNo, m.Dr, m.Cr, m.Balance
  FROM (
    SELECT s.*, SUM(s.Dr - s.Cr) OVER (ORDER BY s.DatePaid, s.ord, s.id ROWS UNBOUNDED PRECEDING) Balance
    FROM (
      SELECT DATE(i.invoicedate) DatePaid, CONCAT('INVOICE ', i.invoicenumber, IF(i.invoicenotes = '', '', CONCAT(' ', i.invoicenotes))) Details, i.invoicenumber RefNo,
        i.invoiceamount - i.discountamount Dr, 0 Cr, 0 ord, i.clientinvoiceid id
      FROM clientinvoices i WHERE i.clientid = pclientid AND DATE(i.invoicedate) <= pdateto
      UNION ALL
      SELECT DATE(p.DatePaid), CONCAT('PAYMENT INVOICE ', IFNULL(i.invoicenumber, ''), IF(p.number = '', '', CONCAT(' CHQ ', p.number))), p.receiptnumber,
        0, p.amountpaid + p.PrevDeposit, 1, p.paymentid
      FROM clientpayments p LEFT JOIN clientinvoices i ON i.clientinvoiceid = p.invoiceid
      WHERE p.clientid = pclientid AND DATE(p.DatePaid) <= pdateto) s) m
  WHERE m.DatePaid >= pdatefrom
  ORDER BY m.DatePaid, m.ord, m.id;
END //
DELIMITER ;
