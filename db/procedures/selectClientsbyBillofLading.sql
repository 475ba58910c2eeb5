DELIMITER //
CREATE PROCEDURE selectClientsbyBillofLading(IN pbilloflading VARCHAR(100))
BEGIN
  -- The consignees of the houses under a master bill of lading (Info).
  SELECT DISTINCT c.ClientId clientid, c.clientname
  FROM oceanmasters m JOIN norrarix n ON n.oceanmasterid = m.oceanmasterid JOIN clients c ON c.ClientId = n.clientid
  WHERE m.BillOfLading = pbilloflading OR n.HouseBillOfLading = pbilloflading
  ORDER BY c.clientname;
END //
DELIMITER ;
