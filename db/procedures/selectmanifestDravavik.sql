DELIMITER //
CREATE PROCEDURE selectmanifestDravavik(IN pBOL VARCHAR(100))
BEGIN
  SELECT om.BillOfLading Billoflading, om.ContainerMix, om.ETA, n.weight Weight, n.JobDescription Description, n.NoOfPkgs noofpkgs, om.SealNumber,
    om.ContainerNumber containernumber, IFNULL(c.clientcountry, '') clientcountry, IFNULL(c.clientcity, '') clientcity, IFNULL(c.clientaddress, '') clientaddress,
    IFNULL(c.clientname, '') clientname, om.GrossWeight Grossweight, om.Voyage voyage, IFNULL(v.vesselname, '') vesselname, n.HouseBillOfLading, n.volume Volume
  FROM oceanmasters om
    INNER JOIN norrarix n ON n.oceanmasterid = om.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = n.clientid
    LEFT JOIN vessels v ON v.vesselid = om.VesselId
  WHERE om.BillOfLading = pBOL AND n.ShowInManifest = 1
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
