DELIMITER //
CREATE PROCEDURE selectHouseByHseLading1(IN phseBL VARCHAR(100))
BEGIN
  SELECT h.norrarixid, h.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientnumber, '') clientnumber, h.notify, h.oceanmasterid,
    m.ETA eta, m.Voyage, m.NoOfUnits, IFNULL(sl.shippinglinename, '') shippinglinename, IFNULL(v.vesselname, '') Vesselname, m.ContainerNumber containernumber,
    m.Direction, IFNULL(ct.containertypename, '') containertypename, IFNULL(t.terminalname, '') dischargeterminalname, m.JobType,
    h.HouseBillOfLading, h.weight, h.volume, h.notes, h.trackingstatus, h.userid, h.JobDescription
  FROM norrarix h
    INNER JOIN oceanmasters m ON m.oceanmasterid = h.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = h.clientid
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
  WHERE h.HouseBillOfLading = phseBL;
END //
DELIMITER ;
