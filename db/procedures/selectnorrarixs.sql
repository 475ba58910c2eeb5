DELIMITER //
CREATE PROCEDURE selectnorrarixs(IN poceanmasterid INT)
BEGIN
  -- The house bills of lading under one master, with their consignee, the party consigned to and the master's container.
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientaddress, '') clientaddress, IFNULL(c.clientnumber, '') clientnumber, n.notify,
    n.oceanmasterid, m.GrossWeight, m.ContainerNumber, m.ContainerTypeID containertypeid, IFNULL(ct.containertypename, '') containertypename, ct.containertypecode,
    n.HouseBillOfLading, n.weight, n.volume, n.notes, n.trackingstatus, n.userid, n.agentconsignee, n.agentnotify, n.ContainerStatus containerstatus, n.ShowInManifest,
    n.JobDescription, n.FreightTerms, n.ReferenceNumber, n.Incotem, m.JobNumber BLJobNumber,
    n.ConsignedToId, IFNULL(k.clientname, '') ConsigneeName, IFNULL(k.clientnumber, '') ConsigneeNumber
  FROM norrarix n JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN clients k ON k.ClientId = n.ConsignedToId
    LEFT JOIN containertypes ct ON ct.containertypeid = m.ContainerTypeID
  WHERE n.oceanmasterid = poceanmasterid
  ORDER BY n.norrarixid;
END //
DELIMITER ;
