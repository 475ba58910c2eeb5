DELIMITER //
CREATE PROCEDURE selectInvoiceCustomersByClient(IN pClientID INT)
BEGIN
  SELECT h.norrarixid, h.clientid, IFNULL(c.clientname, '') clientname, h.oceanmasterid, m.BillOfLading Billoflading, m.masterStamp masterstamp,
    m.JobNumber, m.JobType, m.ContainerMix, h.HouseBillOfLading, h.userid, h.ContainerStatus,
    IFNULL((SELECT p.description FROM packages p WHERE p.norrarixid = h.norrarixid ORDER BY p.packageid LIMIT 1), h.JobDescription) Description
  FROM norrarix h
    INNER JOIN oceanmasters m ON m.oceanmasterid = h.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = h.clientid
  WHERE h.clientid = pClientID
  ORDER BY m.masterStamp DESC, h.HouseBillOfLading;
END //
DELIMITER ;
