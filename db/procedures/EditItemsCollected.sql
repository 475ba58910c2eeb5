DELIMITER //
-- Delivers a quantity of a package's item to its consignee (goods receipt): recorded in itemscollected and added to
-- what was collected of the item.
CREATE PROCEDURE EditItemsCollected(IN pitemid INT, IN pcollected INT, IN pdate DATETIME)
BEGIN
  IF IFNULL(pcollected, 0) <> 0 THEN
    INSERT INTO itemscollected (itemid, quantitycollected, lastdatecollected) VALUES (pitemid, pcollected, pdate);
    UPDATE items SET quantitycollected = IFNULL(quantitycollected, 0) + pcollected, lastdatecollected = pdate WHERE itemid = pitemid;
  END IF;
END //
DELIMITER ;
