DELIMITER //
CREATE PROCEDURE editnorrarix2(IN pnorrarixid INT, IN pconsignee INT, IN pnotify VARCHAR(255), IN poceanmasterid INT, IN pbilloflading VARCHAR(100), IN ptrackingstatus VARCHAR(50),
  IN pweight DECIMAL(14,3), IN pvolume DECIMAL(14,3), IN pnotes VARCHAR(255), IN puserid INT, IN pagentnotify TINYINT(1), IN pContainerStatus VARCHAR(50),
  IN pJobDescription VARCHAR(255), IN pIncotem VARCHAR(50), IN pClientBLReference VARCHAR(100), IN pPlaceofdelivery VARCHAR(150), IN pConsignedToId INT)
BEGIN
  -- A house bill of lading as the full load screen updates it: consignee, notify party, weights, job description, incoterm,
  -- the client's own BL reference, the place of delivery and the party it is consigned to. Its tracking status stays unless one is given.
  UPDATE norrarix SET clientid = pconsignee, notify = IFNULL(pnotify, ''), oceanmasterid = poceanmasterid, HouseBillOfLading = pbilloflading,
    trackingstatus = IFNULL(NULLIF(ptrackingstatus, ''), trackingstatus), weight = pweight, volume = pvolume, notes = IFNULL(pnotes, ''), userid = IFNULL(puserid, userid),
    agentnotify = IFNULL(pagentnotify, 0), ContainerStatus = IFNULL(pContainerStatus, ''), JobDescription = IFNULL(pJobDescription, ''),
    Incotem = IFNULL(pIncotem, ''), ClientBLReference = IFNULL(pClientBLReference, ''), PlaceOfDelivery = IFNULL(pPlaceofdelivery, ''),
    ConsignedToId = IFNULL(pConsignedToId, 0)
  WHERE norrarixid = pnorrarixid;
END //
DELIMITER ;
