DELIMITER //
CREATE PROCEDURE edittrackingidf(IN pidfnumber VARCHAR(100), IN pidfdate DATETIME, IN pidfdatesubmitted DATETIME, IN pinvoicenumber VARCHAR(100), IN pitemid INT, IN puserID INT,
  IN pIncompleteIDF TINYINT(1), IN pIDFRemarks VARCHAR(255), IN pDateInvoiceSubmitted DATETIME, IN pInvoiceSubmitted TINYINT(1), IN pDateUpdated DATETIME, IN pPONumber VARCHAR(100))
BEGIN
  UPDATE trackingidf SET idfnumber = IFNULL(pidfnumber, ''), idfdate = pidfdate, idfdatesubmitted = IF(pidfdatesubmitted > '2001-01-01', pidfdatesubmitted, NULL),
    invoicenumber = IFNULL(pinvoicenumber, ''), IncompleteIDF = IFNULL(pIncompleteIDF, 0), IDFRemarks = IFNULL(pIDFRemarks, ''), DateInvoiceSubmitted = pDateInvoiceSubmitted,
    InvoiceSubmitted = IFNULL(pInvoiceSubmitted, 0), DateUpdated = IFNULL(pDateUpdated, NOW()), PONumber = IFNULL(pPONumber, ''), userid = puserID
  WHERE norrarixid = pitemid;
END //
DELIMITER ;
