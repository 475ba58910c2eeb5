DELIMITER //
CREATE PROCEDURE SearchChargesByName(IN pName VARCHAR(150))
BEGIN
  SELECT p.ProductItemID, p.chargename, p.chargetype, IFNULL(SUM(i.Qty), 0) Qty
  FROM productitems p LEFT JOIN inventory i ON i.ProductItemID = p.ProductItemID
  WHERE p.InActive = 0 AND p.chargename LIKE CONCAT('%', IFNULL(pName, ''), '%')
  GROUP BY p.ProductItemID, p.chargename, p.chargetype
  ORDER BY p.chargename;
END //
DELIMITER ;
