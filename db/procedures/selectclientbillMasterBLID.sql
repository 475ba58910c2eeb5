DELIMITER //
CREATE PROCEDURE selectclientbillMasterBLID(IN pOceanmasterID INT)
BEGIN
  -- The house bills of lading of the master given by its id (BL Disbursements, the client invoice), with their consignee, the
  -- party consigned to and the master's containers: the rows selectclientbillMasterBL gives for its bill of lading.
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, IFNULL(c.clientemail, '') clientemail, n.notify, n.oceanmasterid, m.BillOfLading,
    m.ContainerNumber containernumber, m.ContainerMix, m.T20FT `20FT`, m.F40FT `40FT`, n.HouseBillOfLading, n.weight, n.volume, n.JobDescription Description,
    n.trackingstatus, n.userid, n.ConsignedToId, IFNULL(k.clientname, '') ConsigneeName
  FROM norrarix n JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN clients k ON k.ClientId = n.ConsignedToId
  WHERE n.oceanmasterid = pOceanmasterID
  ORDER BY n.norrarixid;
END //
DELIMITER ;
