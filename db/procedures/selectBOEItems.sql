DELIMITER //
-- Job Progress, FILES PENDING DUTY: the houses at the declaration (BOE) stage of the tracking screen, with their bill of entry.
CREATE PROCEDURE selectBOEItems()
BEGIN
  SELECT v.masterStamp Stamp, v.BillOfLading, v.ContainerNumber, v.ETA, v.NoOfUnits, b.billofentrynumber, b.datedutypaid, v.sealnumber sealNumber,
    v.clientname ClientName, v.cepsrotation CEPSRotation, b.dateendorsed dateEndorsed, v.ShippinglineName ShippingLinename, v.dischargeterminalname terminalName,
    v.rotationdate, b.BOERemarks, v.TrackingStatus, v.HouseBillOfLading housebilloflading, v.ContainerMix, v.description Description, b.OfficeTrackingNo,
    b.DutyAdviceDate, m.T20FT + 2 * m.F40FT TUEs, m.F40FT, m.T20FT, v.DateDocReceived, v.Direction, v.JobType, v.vesselName VesselName, v.SailingDate,
    v.ContainerStatus HouseStatus, b.OffenceReason, b.CurrencyRate, b.FOBCurrency, b.FOB, b.OffenseDate, b.DutyDifference, b.PenaltyRaised,
    IFNULL(b.DutyAmount, 0) DutyAmount, IFNULL(d.deptname, '') DeptName, v.ReferenceNumber, v.Shipper fshippingagentname, v.masterStamp,
    v.idfdatesubmitted, v.datereceived CCVRDate, v.HouseDateDelivered datedelivered, m.T20FT Twenty, m.F40FT Forty, m.LCL, '' Staff, m.CarLCL CAR_LCL,
    v.GrossWeight, v.ContainerStatus
  FROM vwpackagemonitoring v
    INNER JOIN oceanmasters m ON m.oceanmasterid = v.OceanMasterId
    LEFT JOIN trackingboe b ON b.norrarixid = v.norrarixid
    LEFT JOIN payrolldepts d ON d.deptid = m.DeptID
  WHERE v.TrackingStatus = 'BOE'
  ORDER BY v.ETA, v.HouseBillOfLading;
END //
DELIMITER ;
