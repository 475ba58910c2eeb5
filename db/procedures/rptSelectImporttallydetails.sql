DELIMITER //
CREATE PROCEDURE rptSelectImporttallydetails(IN ptype VARCHAR(10), IN pcontainernumber VARCHAR(100), IN pbilloflading VARCHAR(100))
BEGIN
  -- The master of the container (ptype CON) or of the bill of lading (ptype BOL) tallied.
  SELECT fa.shippingagentname shippingagentname,
    m.ETA eta,
    ct.containertypename containertypename,
    m.NoOfUnits noofunits,
    m.BillOfLading billoflading,
    IF(ptype = 'CON', pcontainernumber, m.ContainerNumber) containernumber,
    v.vesselname vesselname,
    pl.portname loadport,
    pd.portname dischargeport,
    t.terminalname terminalname
  FROM oceanmasters m
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN terminals t ON t.terminalid = m.DischargeTerminalId
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
    LEFT JOIN shippingagents fa ON fa.shippingagentid = m.ForwardingAgentId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
  WHERE IF(ptype = 'CON', (m.ContainerNumber = pcontainernumber OR m.oceanmasterid IN (SELECT oceanmasterid FROM shipmentcontainers WHERE containerNumber = pcontainernumber)), (m.BillOfLading = pbilloflading OR m.oceanmasterid IN (SELECT oceanmasterid FROM norrarix WHERE HouseBillOfLading = pbilloflading)));
END //
DELIMITER ;
