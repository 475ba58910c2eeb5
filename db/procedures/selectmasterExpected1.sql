DELIMITER //
CREATE PROCEDURE selectmasterExpected1(IN pUserID INT)
BEGIN
  -- The masters still expected or discharged (not yet transferred or cleared), soonest ETA first, for the start page's consolidations.
  SELECT m.oceanmasterid OceanMasterId, m.ETA, m.Voyage, m.BillOfLading,
    IFNULL((SELECT t.eventname FROM oceanmastertracking t WHERE t.oceanmasterid = m.oceanmasterid ORDER BY t.mastertrackingdate DESC, t.mastertrackingid DESC LIMIT 1), '') TrackingStatus,
    IFNULL(s.shippinglinename, '') shippinglinename, IFNULL(m.Status, '') Status, IFNULL(v.vesselname, '') vesselName, m.ContainerNumber,
    m.Direction, IFNULL(dt.terminalname, '') terminalname, m.RotationDate rotationdate, m.JobNumber jobNumber, m.JobType, m.BoxFileNo
  FROM oceanmasters m
    LEFT JOIN shippinglines s ON s.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN terminals dt ON dt.terminalid = m.DischargeTerminalId
  WHERE m.Status IN ('Expected', 'Discharged', 'Discharged / Loaded')
  ORDER BY m.ETA;
END //
DELIMITER ;
