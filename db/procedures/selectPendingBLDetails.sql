DELIMITER //
CREATE PROCEDURE selectPendingBLDetails(IN pClientID INT, IN pDays INT)
BEGIN
  SELECT v.masterStamp Stamp, v.BillOfLading, v.ContainerNumber, v.NoOfUnits, v.cepsrotation cepsRotation, v.clientname ClientName, v.ETA, v.description Description,
    v.NoOfPkgs, v.packagetype PackageType, re.ShippinglineReleaseDate, re.TerminalReleaseDate, re.ExamStartdate, re.ExamEnddate ExamEndDate, re.RelNotes,
    tc.scan Scan, tc.examinationofficer, v.ContainerMix, v.dischargeterminalname, m.T20FT Twenty, m.F40FT Forty, v.idfdatesubmitted, tc.compliancedate,
    v.datereceived CCVRDate, r.datedelivered, b.datedutypaid, v.masterStamp, v.JobType, v.Direction, v.TrackingStatus, v.vesselName VesselName,
    v.ContainerStatus HouseStatus, m.F40FT, m.T20FT
  FROM vwpackagemonitoring v
    INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
    LEFT JOIN trackingrelexam re ON re.norrarixid = v.norrarixid
    LEFT JOIN trackingcompliance tc ON tc.norrarixid = v.norrarixid
    LEFT JOIN trackingrelease r ON r.norrarixid = v.norrarixid
    LEFT JOIN trackingboe b ON b.norrarixid = v.norrarixid
  WHERE (pClientID = 0 OR v.clientid = pClientID) AND IFNULL(r.delivered, 0) = 0 AND DATEDIFF(CURDATE(), v.ETA) >= pDays
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
