DELIMITER //
CREATE PROCEDURE housebilloflading(IN phseid INT, IN pcontainernumber VARCHAR(100))
BEGIN
  -- One row per house bill of lading with its consignee and master.
  -- The house printed; its container number is the one handed in where given.
  SELECT c.clientname clientname,
    c.clientaddress clientaddress,
    c.clientcity clientcity,
    n.notify notify,
    IF(IFNULL(pcontainernumber, '') = '', m.ContainerNumber, pcontainernumber) containernumber,
    m.SealNumber sealnumber,
    n.HouseBillOfLading housebilloflading,
    n.NoOfPkgs noofpkgs,
    n.JobDescription description,
    IFNULL((SELECT MAX(p.placeofdelivery) FROM packages p WHERE p.norrarixid = n.norrarixid), '') placeofdelivery,
    IFNULL(n.weight, 0) packageweight,
    m.SailingDate sailingdate,
    IFNULL(n.volume, 0) volume,
    n.ContainerStatus housestatus,
    c.clientcountry clientcountry,
    m.ETA eta,
    n.FreightTerms FreightTerms
  FROM norrarix n
    INNER JOIN oceanmasters m ON m.oceanmasterid = n.oceanmasterid
    INNER JOIN clients c ON c.ClientId = n.clientid
  WHERE n.norrarixid = phseid
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
