DELIMITER //
CREATE PROCEDURE addnorrarixAndLog1(IN pconsignee INT, IN pnotify VARCHAR(255), IN poceanmasterid INT, IN pbilloflading VARCHAR(100), IN pweight DECIMAL(14,3),
  IN pvolume DECIMAL(14,3), IN pnotes VARCHAR(255), IN puserid INT, IN pagentnotify TINYINT(1), IN pContainerStatus VARCHAR(50), IN pJobDescription VARCHAR(255),
  IN pFreightTerms VARCHAR(30), IN pClientBLReference VARCHAR(100), IN pIncotem VARCHAR(50), IN pPlaceofdelivery VARCHAR(150), IN pConsignedToId INT)
BEGIN
  -- A house bill of lading under the master (FullLoad), logged as NEW HOUSE in its tracking; the saved house is returned with its consignee and master container.
  DECLARE vid INT;
  INSERT INTO norrarix (oceanmasterid, clientid, notify, HouseBillOfLading, weight, volume, notes, userid, agentnotify, ContainerStatus, JobDescription, FreightTerms,
    ClientBLReference, Incotem, PlaceOfDelivery, ConsignedToId)
  VALUES (poceanmasterid, pconsignee, IFNULL(pnotify, ''), pbilloflading, pweight, pvolume, IFNULL(pnotes, ''), puserid, IFNULL(pagentnotify, 0), IFNULL(pContainerStatus, ''),
    IFNULL(pJobDescription, ''), IFNULL(pFreightTerms, 'PREPAID'), IFNULL(pClientBLReference, ''), IFNULL(pIncotem, ''), IFNULL(pPlaceofdelivery, ''), IFNULL(pConsignedToId, 0));
  SET vid = LAST_INSERT_ID();
  INSERT INTO norrarixtracking (norrarixid, eventname, eventstatus, details, userid) VALUES (vid, 'NEW HOUSE', 'Expected', pbilloflading, puserid);
  SELECT n.norrarixid, n.clientid, IFNULL(c.clientname, '') clientname, n.notify, n.oceanmasterid, m.ContainerNumber containernumber, m.ContainerTypeID containertypeid,
    n.HouseBillOfLading, IFNULL(n.weight, 0) weight, IFNULL(n.volume, 0) volume, n.notes, n.trackingstatus, n.userid, n.agentconsignee, n.agentnotify, n.ShowInManifest,
    n.JobDescription, n.FreightTerms
  FROM norrarix n JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid LEFT JOIN clients c ON c.ClientId = n.clientid
  WHERE n.norrarixid = vid;
END //
DELIMITER ;
