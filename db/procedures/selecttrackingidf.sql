DELIMITER //
CREATE PROCEDURE selecttrackingidf(IN pitemid INT)
BEGIN
  SELECT idfnumber, invoicenumber idfinvoicenumber, norrarixid idfitemid, IFNULL(idfdate, '2001-01-01') idfdate, IFNULL(idfdatesubmitted, '2001-01-01') idfdatesubmitted,
    IDFRemarks, IncompleteIDF, IFNULL(DateInvoiceSubmitted, '2001-01-01') DateInvoiceSubmitted, InvoiceSubmitted, IFNULL(DateUpdated, IDFStamp) IDFStamp, PONumber
  FROM trackingidf WHERE norrarixid = pitemid;
END //
DELIMITER ;
