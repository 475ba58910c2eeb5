DELIMITER //
CREATE PROCEDURE BillofladingClient(IN pBillOfLading1 VARCHAR(100))
BEGIN
  -- One row per house bill of lading with its consignee and master.
  -- The houses on the master named (or of the house named).
  SELECT c.clientname clientname,
    c.clientaddress clientaddress,
    c.clientcity clientcity,
    n.notify notify,
    m.ContainerNumber containernumber,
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
  WHERE (m.BillOfLading = pBillOfLading1 OR m.oceanmasterid IN (SELECT oceanmasterid FROM norrarix WHERE HouseBillOfLading = pBillOfLading1))
  ORDER BY n.HouseBillOfLading;
END //
DELIMITER ;
