DELIMITER //
CREATE PROCEDURE selectpackagedescription(IN pnorrarixid INT)
BEGIN
  SELECT pk.description, pk.packageweight grossweight, pk.NoOfPkgs noofpkgs, IFNULL(p.portname, '') portname, pk.packagetype DataColumn1,
    IFNULL(om.ContainerMix, '') ContainerMix
  FROM packages pk
    LEFT JOIN norrarix n ON n.norrarixid = pk.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN ports p ON p.portid = om.PortOfLoadingId
  WHERE pk.norrarixid = pnorrarixid;
END //
DELIMITER ;
