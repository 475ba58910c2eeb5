DELIMITER //
CREATE PROCEDURE selectInvoiceCustomers()
BEGIN
  SELECT h.norrarixid, h.clientid, IFNULL(c.clientname, '') clientname, h.oceanmasterid, m.BillOfLading Billoflading, m.ContainerNumber containernumber,
    m.masterStamp masterstamp, m.JobNumber, h.HouseBillOfLading, h.userid, h.ContainerStatus
  FROM norrarix h
    INNER JOIN oceanmasters m ON m.oceanmasterid = h.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = h.clientid
  WHERE NOT EXISTS (SELECT 1 FROM clientinvoices ci WHERE ci.houseid = h.norrarixid AND ci.invoiceamount > 0)
  ORDER BY c.clientname, h.HouseBillOfLading;
END //
DELIMITER ;
