DELIMITER //
-- The freight invoices of a document (booking) number, as selectFreightInvoicesbyInterval lists them by date.
CREATE PROCEDURE selectFreightInvoicesbyDocNo(IN pDocNo VARCHAR(100))
BEGIN
  SELECT fi.freightinvoiceid invoiceid, fi.invoicenumber, fi.invoicedate, fi.notes, IF(fi.totalamountpaid >= fi.invoiceamount, 'PAID', 'UNPAID') invoicestatus,
    fi.invoiceamount, fi.totalamountpaid, fi.invoiceamount - fi.totalamountpaid amountdue, IF(fi.supplementary = 0, NULL, fi.supplementary) supplementary,
    fi.clientid, IFNULL(c.clientname, '') clientname, fi.houseid norrarixid, IFNULL(n.HouseBillOfLading, '') housebilloflading,
    IFNULL(om.BillOfLading, '') billoflading, IFNULL(om.ContainerNumber, '') containernumber, IFNULL(om.BookingNumber, '') BookingNumber
  FROM freightinvoices fi
    LEFT JOIN clients c ON c.ClientId = fi.clientid
    LEFT JOIN norrarix n ON n.norrarixid = fi.houseid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
  WHERE fi.houseid > 0 AND om.BookingNumber LIKE CONCAT('%', pDocNo, '%')
  ORDER BY fi.invoicedate;
END //
DELIMITER ;
