DELIMITER //
CREATE PROCEDURE LetterSubmission(IN pbillofLading VARCHAR(100))
BEGIN
  -- The master bill of lading named (or the master of the house bill of lading named), with its vessel, line, ports and terminal.
  -- Read by the submission letter.
  SELECT v.vesselname vesselname,
    m.ETA eta,
    m.ContainerNumber containernumber,
    m.BillOfLading billoflading,
    sl.shippinglinename shippinglinename,
    pd.portname portname,
    m.CEPSRotation cepsrotation,
    t.terminalname terminalname
  FROM oceanmasters m
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
  WHERE (m.BillOfLading = pbillofLading OR m.oceanmasterid IN (SELECT oceanmasterid FROM norrarix WHERE HouseBillOfLading = pbillofLading));
END //
DELIMITER ;
