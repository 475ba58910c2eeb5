DELIMITER //
CREATE PROCEDURE addtrackingidf(IN pidfnumber VARCHAR(100), IN pinvoicenumber VARCHAR(100), IN pidfdate DATETIME, IN pidfdatesubmitted DATETIME, IN pitemid INT, IN puserID INT,
  IN pIncompleteIDF TINYINT(1), IN pIDFRemarks VARCHAR(255), IN pDateInvoiceSubmitted DATETIME, IN pInvoiceSubmitted TINYINT(1), IN pDateUpdated DATETIME, IN pConsigneeEmail VARCHAR(150))
BEGIN
  -- A submitted date on or before 01-01-2001 (the screens' "not submitted" marker) is stored as none.
  INSERT INTO trackingidf (norrarixid, idfnumber, invoicenumber, idfdate, idfdatesubmitted, IncompleteIDF, IDFRemarks, DateInvoiceSubmitted, InvoiceSubmitted, DateUpdated, userid)
  VALUES (pitemid, IFNULL(pidfnumber, ''), IFNULL(pinvoicenumber, ''), pidfdate, IF(pidfdatesubmitted > '2001-01-01', pidfdatesubmitted, NULL), IFNULL(pIncompleteIDF, 0),
    IFNULL(pIDFRemarks, ''), pDateInvoiceSubmitted, IFNULL(pInvoiceSubmitted, 0), IFNULL(pDateUpdated, NOW()), puserID);
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid)
  VALUES (pitemid, 'IDF', IF(pidfdatesubmitted > '2001-01-01', 'SUBMITTED', 'RECEIVED'), IFNULL(pIDFRemarks, ''), puserID);
END //
DELIMITER ;
