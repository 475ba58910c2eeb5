DELIMITER //
-- Job Progress, FILES PENDING ASSESSMENT: the houses at the assessment (CCVR) stage of the tracking screen, with their IDF,
-- assessment and duty details.
CREATE PROCEDURE selectCCVRItemsReport()
BEGIN
  SELECT v.BillOfLading, v.HouseBillOfLading housebilloflading, v.ETA, v.NoOfUnits, i.idfnumber IDFNumber, i.idfdate IDFDate, v.clientname ClientName,
    i.idfdatesubmitted IDFDateSubmitted, i.invoicenumber idfInvoiceNumber, f.fcvrnumber FCVRNumber, f.dateissued DateIssued, f.datereceived DateReceived,
    v.ContainerMix, v.TrackingStatus, v.CCVRRemarks, v.CCVRStatus, v.DateDocReceived, b.BOEStatus, b.DutyAmount, b.DutyAdviceDate, v.masterStamp Stamp,
    m.F40FT, m.T20FT, IFNULL(i.IncompleteIDF, 0) IncompleteIDF, v.description Description, v.ContainerStatus housestatus
  FROM vwpackagemonitoring v
    INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
    LEFT JOIN trackingidf i ON i.norrarixid = v.norrarixid
    LEFT JOIN trackingfcvr f ON f.norrarixid = v.norrarixid
    LEFT JOIN trackingboe b ON b.norrarixid = v.norrarixid
  WHERE v.TrackingStatus = 'CCVR'
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
