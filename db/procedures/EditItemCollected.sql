DELIMITER //
-- Records a collection of a quantity of the item (itemscollected, with who ordered it) and adds it to what was collected.
CREATE PROCEDURE EditItemCollected(IN pitemid INT, IN pQuantityCollected INT, IN pLastdateCollected DATETIME, IN pOrderedByID INT)
BEGIN
  INSERT INTO itemscollected (itemid, quantitycollected, lastdatecollected, employeeid) VALUES (pitemid, IFNULL(pQuantityCollected, 0), pLastdateCollected, IFNULL(pOrderedByID, 0));
  UPDATE items SET quantitycollected = IFNULL(quantitycollected, 0) + IFNULL(pQuantityCollected, 0), lastdatecollected = pLastdateCollected WHERE itemid = pitemid;
END //
DELIMITER ;
