DELIMITER //
-- The consignees of a BL, named together: the houses of the master BL of that number, or the house BL itself. One row
-- always comes back (customers NULL when the BL has none).
CREATE PROCEDURE selectclientbyBL(IN pbilloflading VARCHAR(100))
BEGIN
  SELECT GROUP_CONCAT(DISTINCT c.clientname ORDER BY c.clientname SEPARATOR ', ') customers
  FROM norrarix h
    INNER JOIN clients c ON c.ClientId = h.clientid
    LEFT JOIN oceanmasters m ON m.oceanmasterid = h.oceanmasterid
  WHERE h.HouseBillOfLading = pbilloflading OR m.BillOfLading = pbilloflading;
END //
DELIMITER ;
