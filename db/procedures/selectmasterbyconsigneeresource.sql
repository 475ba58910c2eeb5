DELIMITER //
CREATE PROCEDURE selectmasterbyconsigneeresource(IN pClientID INT, IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  -- The masters due (ETA) in the period that hold a house of the client (Info), with the names of their ports, line, agents, terminals, vessel, container type and user.
  SELECT m.oceanmasterid OceanMasterId, m.ETA, m.Voyage, m.NoOfUnits, m.BillOfLading, m.BookingNumber, IFNULL(m.SailingDate, m.ETA) SailingDate,
    m.PortOfLoadingId loadingportid, IFNULL(lp.portname, '') loadingport, IFNULL(lp.portcode, '') loadingportcode,
    m.PortOfDischargeId, IFNULL(dp.portname, '') dischargeport, IFNULL(dp.portcode, '') dischargeportcode,
    m.ShippingLineId, IFNULL(s.shippinglinename, '') ShippinglineName, IFNULL(s.shippinglineaddress, '') Shippinglineaddress, IFNULL(s.shippinglinecity, '') Shippinglinecity,
    IFNULL(s.shippinglineemail, '') Shippinglineemail, IFNULL(s.shippinglinephone, '') Shippinglinephone, IFNULL(s.shippinglinepostcode, '') Shippinglinepostcode,
    IFNULL(s.shippinglinecarriercode, '') ShippinglineCarrierCode, IFNULL(s.shippinglinecountry, '') Shippinglinecountry,
    m.DestShipsAgId, IFNULL(da.shippingagentname, '') destshipsagname, m.GrossWeight, m.Volume volume,
    m.ForwardingAgentId fagentid, IFNULL(fa.shippingagentname, '') fshippingagentname, IFNULL(fa.shippingagentaddress, '') fshippingagentaddress,
    IFNULL(fa.shippingagentcity, '') fshippingagentcity, IFNULL(fa.shippingagentphone, '') fshippingagentphone,
    m.DestinationAgentId dAgentId, IFNULL(de.shippingagentname, '') dshippingagentname, m.Status,
    m.LoadingTerminalId loadingTerminalId, IFNULL(lt.terminalname, '') loadingterminalName, m.VesselId, IFNULL(v.vesselname, '') vesselName,
    m.ContainerNumber, m.UserId, IFNULL(u.fullname, '') fullName, IFNULL(u.username, '') UserName, m.masterStamp, m.Direction, m.SealNumber sealnumber,
    m.ContainerTypeID containertypeid, IFNULL(ct.containertypename, '') containertypename, IFNULL(ct.containertypecode, '') containertypecode, IFNULL(ct.containertype, '') containertype, m.CEPSRotation cepsrotation,
    m.TransitPortId transitportId, IFNULL(tp.portname, '') transitportname, IFNULL(tp.portcode, '') transitportcode,
    m.DischargeTerminalId dischargeterminalid, IFNULL(dt.terminalname, '') dischargeterminalname, IFNULL(dt.terminalCode, '') dischargeterminalcode,
    IFNULL(m.RotationDate, '2001-01-01') rotationdate, m.JobNumber jobNumber, m.JobType, m.BoxFileNo,
    m.DeclarationNumber, m.ContainerMix, m.T20FT `20FT`, m.F40FT `40FT`, m.CarLCL CAR_LCL, m.AirFreight, m.LCL, m.FCL, IFNULL(pd.deptname, '') DeptName,
    m.EstimateBL Estimate, IFNULL(s.DemmurageFreeDays, 0) FreeDays
  FROM oceanmasters m
    LEFT JOIN ports lp ON lp.portid = m.PortOfLoadingId
    LEFT JOIN ports dp ON dp.portid = m.PortOfDischargeId
    LEFT JOIN ports tp ON tp.portid = m.TransitPortId
    LEFT JOIN shippinglines s ON s.shippinglineid = m.ShippingLineId
    LEFT JOIN shippingagents da ON da.shippingagentid = m.DestShipsAgId
    LEFT JOIN shippingagents fa ON fa.shippingagentid = m.ForwardingAgentId
    LEFT JOIN shippingagents de ON de.shippingagentid = m.DestinationAgentId
    LEFT JOIN terminals lt ON lt.terminalid = m.LoadingTerminalId
    LEFT JOIN terminals dt ON dt.terminalid = m.DischargeTerminalId
    LEFT JOIN vessels v ON v.vesselid = m.VesselId
    LEFT JOIN users u ON u.userid = m.UserId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
    LEFT JOIN payrolldepts pd ON pd.deptid = m.DeptID
  WHERE m.ETA BETWEEN pdate1 AND pdate2
    AND EXISTS (SELECT 1 FROM norrarix n WHERE n.oceanmasterid = m.oceanmasterid AND n.clientid = pClientID)
  ORDER BY m.ETA DESC, m.oceanmasterid;
END //
DELIMITER ;
