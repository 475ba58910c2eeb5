DELIMITER //
CREATE PROCEDURE SelectVehicleTrackingByDutyDate(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  -- One row per house bill of lading (the client's BL) with its master and the tracking stages entered on it.
  -- The vehicles on the houses whose duty was paid in the period.
  SELECT n.stamp Stamp,
    m.BillOfLading BillOfLading,
    m.ContainerNumber ContainerNumber,
    m.ETA ETA,
    m.NoOfUnits NoOfUnits,
    b.billofentrynumber billofentrynumber,
    b.datedutypaid datedutypaid,
    m.SealNumber sealNumber,
    c.clientname ClientName,
    m.CEPSRotation CEPSRotation,
    b.dateendorsed dateEndorsed,
    sl.shippinglinename ShippingLinename,
    t.terminalname terminalName,
    m.RotationDate rotationdate,
    b.BOERemarks BOERemarks,
    n.trackingstatus TrackingStatus,
    n.HouseBillOfLading housebilloflading,
    m.ContainerMix ContainerMix,
    n.JobDescription Description,
    b.OfficeTrackingNo OfficeTrackingNo,
    b.DutyAdviceDate DutyAdviceDate,
    (m.T20FT + 2 * m.F40FT) TUEs,
    m.F40FT F40FT,
    m.T20FT T20FT,
    n.stamp DateDocReceived,
    m.Direction Direction,
    m.JobType JobType,
    v.vesselname VesselName,
    m.SailingDate SailingDate,
    n.ContainerStatus HouseStatus,
    b.OffenceReason OffenceReason,
    b.CurrencyRate CurrencyRate,
    b.FOBCurrency FOBCurrency,
    b.FOB FOB,
    b.OffenseDate OffenseDate,
    b.DutyDifference DutyDifference,
    b.PenaltyRaised PenaltyRaised,
    IF(nv.DutyAmount > 0, nv.DutyAmount, b.DutyAmount) DutyAmount,
    nv.ChasisNumber ChasisNumber,
    nv.VehicleType VehicleType,
    nv.VehicleName VehicleName,
    nv.Model Model,
    nv.VehicleDescription VehicleDescription,
    nv.AssessedFOB AssessedFOB,
    b.DutyCurrency DutyCurrency,
    nv.CylinderCapacity CylinderCapacity,
    nv.YearOfManufacture YearOfManufacture
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN trackingboe b ON b.norrarixid = n.norrarixid
    INNER JOIN norrarixvehicles nv ON nv.HouseID = n.norrarixid
  WHERE DATE(b.datedutypaid) BETWEEN pdatefrom AND pdateto
  ORDER BY b.datedutypaid, nv.ChasisNumber;
END //
DELIMITER ;
