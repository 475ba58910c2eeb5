DELIMITER //
CREATE PROCEDURE SelectBLEntriesByEntryDate(IN pdatefrom DATE, IN pdateto DATE, IN pClientID INT)
BEGIN
  -- The house bills of lading whose master was entered in the period (of the client given, all when 0), with the department that holds the BL.
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, n.oceanmasterid, m.BillOfLading,
    IFNULL(lp.portname, '') loadingport, m.masterStamp Stamp, m.Direction, IFNULL(dt.terminalname, '') dischargeterminalname, m.JobType, m.ContainerMix,
    m.T20FT, m.F40FT, m.DeptID, IFNULL(d.deptname, '') Deptname, n.HouseBillOfLading, n.trackingstatus, n.Critical
  FROM norrarix n JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN ports lp ON lp.portid = m.PortOfLoadingId
    LEFT JOIN terminals dt ON dt.terminalid = m.DischargeTerminalId
    LEFT JOIN payrolldepts d ON d.deptid = m.DeptID
  WHERE DATE(m.masterStamp) BETWEEN pdatefrom AND pdateto AND (IFNULL(pClientID, 0) = 0 OR n.clientid = pClientID)
  ORDER BY m.masterStamp, n.norrarixid;
END //
DELIMITER ;
