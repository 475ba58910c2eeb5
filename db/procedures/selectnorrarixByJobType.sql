DELIMITER //
CREATE PROCEDURE selectnorrarixByJobType(IN pJobType VARCHAR(50))
BEGIN
  -- The houses of one job type (Port Calls lists its bulk / vessel jobs), newest first.
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientnumber, '') clientnumber,
    n.notify, n.oceanmasterid, om.GrossWeight, om.ContainerNumber, om.BillOfLading Billoflading, om.masterStamp masterstamp, om.JobNumber,
    om.ContainerTypeID containertypeid, IFNULL(ct.containertypename, '') containertypename, ct.containertypecode,
    n.HouseBillOfLading, n.weight, n.volume, n.notes, n.trackingstatus, n.userid, n.agentconsignee, n.agentnotify, n.ContainerStatus containerstatus,
    n.ShowInManifest, n.JobDescription, n.employeeid
  FROM norrarix n
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
  WHERE om.JobType = pJobType
  ORDER BY n.norrarixid DESC;
END //
DELIMITER ;
