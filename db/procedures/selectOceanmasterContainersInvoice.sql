DELIMITER //
CREATE PROCEDURE selectOceanmasterContainersInvoice(IN pinvoiceid INT)
BEGIN
  SELECT om.ContainerNumber containernumber, pk.packagetype PackageType, pk.NoOfPkgs PackageQty, pk.description packageDescription, om.Volume volume,
    om.masterStamp containerstamp, n.ContainerStatus containerstatus, om.SealNumber sealnumber, IFNULL(ct.containertypename, '') containertype, om.GrossWeight grossweight
  FROM clientinvoices ci
    INNER JOIN norrarix n ON n.norrarixid = ci.houseid
    INNER JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN packages pk ON pk.norrarixid = n.norrarixid
    LEFT JOIN containertypes ct ON ct.containertypeid = om.ContainerTypeID
  WHERE ci.clientinvoiceid = pinvoiceid;
END //
DELIMITER ;
