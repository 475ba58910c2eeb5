DELIMITER //
CREATE PROCEDURE selectclientbillMasterBLID(IN pOceanmasterID INT)
BEGIN
  -- The house bills of lading of a master (by its id), with their consignee and the master's containers (as selectclientbillMasterBL).
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.oceanmasterid, m.BillOfLading,
    m.ContainerNumber containernumber, m.ContainerMix, m.T20FT `20FT`, m.F40FT `40FT`, n.HouseBillOfLading, n.weight, n.volume, n.JobDescription Description,
    n.trackingstatus, n.userid
  FROM norrarix n JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE n.oceanmasterid = pOceanmasterID
  ORDER BY n.norrarixid;
END //
DELIMITER ;
