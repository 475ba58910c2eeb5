DELIMITER //
CREATE PROCEDURE editnorrarix1(IN pnorrarixid INT, IN pconsignee INT, IN pnotify VARCHAR(255), IN poceanmasterid INT, IN pbilloflading VARCHAR(100), IN ptrackingstatus VARCHAR(50),
  IN pweight DECIMAL(14,3), IN pvolume DECIMAL(14,3), IN pnotes VARCHAR(255), IN puserid INT, IN pagentnotify TINYINT(1), IN pContainerStatus VARCHAR(50),
  IN pShowInManifest TINYINT(1), IN pJobDescription VARCHAR(255), IN pFreightTerms VARCHAR(30))
BEGIN
  -- Every editable field of one house bill of lading.
  UPDATE norrarix SET clientid = pconsignee, notify = IFNULL(pnotify, ''), oceanmasterid = poceanmasterid, HouseBillOfLading = pbilloflading,
    trackingstatus = IFNULL(ptrackingstatus, trackingstatus), weight = pweight, volume = pvolume, notes = IFNULL(pnotes, ''), userid = IFNULL(puserid, userid),
    agentnotify = IFNULL(pagentnotify, 0), ContainerStatus = IFNULL(pContainerStatus, ''), ShowInManifest = IFNULL(pShowInManifest, 1),
    JobDescription = IFNULL(pJobDescription, ''), FreightTerms = IFNULL(pFreightTerms, 'PREPAID')
  WHERE norrarixid = pnorrarixid;
END //
DELIMITER ;
