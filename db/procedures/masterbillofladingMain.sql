DELIMITER //
CREATE PROCEDURE masterbillofladingMain(IN pBillOfLading VARCHAR(100))
BEGIN
  -- The master bill of lading named (or the master of the house bill of lading named), with its vessel, line, ports and terminal.
  -- Read by the master shipment document.
  SELECT m.BillOfLading BillofLading,
    v.vesselname vesselname,
    pl.portname PortofLoading,
    pd.portname PortofDischarge,
    fa.shippingagentname shippingagentname,
    ct.containertypename containertypename,
    fa.shippingagentaddress shippingagentaddress,
    fa.shippingagentcity shippingagentcity,
    m.SailingDate sailingdate,
    m.NoOfUnits noofunits,
    m.Voyage voyage,
    sl.shippinglinename ShippingLineName,
    m.ContainerMix ContainerMix,
    m.SealNumber SealNumber,
    m.FCL FCL,
    m.LCL LCL
  FROM oceanmasters m
    LEFT JOIN shippinglines sl ON sl.shippinglineid = m.ShippingLineId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN ports pl ON pl.portid = m.PortOfLoadingId
    LEFT JOIN ports pd ON pd.portid = m.PortOfDischargeId
    LEFT JOIN shippingagents fa ON fa.shippingagentid = m.ForwardingAgentId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
  WHERE (m.BillOfLading = pBillOfLading OR m.oceanmasterid IN (SELECT oceanmasterid FROM norrarix WHERE HouseBillOfLading = pBillOfLading));
END //
DELIMITER ;
