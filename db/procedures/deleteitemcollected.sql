DELIMITER //
-- Takes back a collection recorded on an item: its quantity goes off what was collected of the item.
CREATE PROCEDURE deleteitemcollected(IN pcollectedID INT)
BEGIN
  UPDATE items i JOIN itemscollected c ON c.itemid = i.itemid SET i.quantitycollected = IFNULL(i.quantitycollected, 0) - c.quantitycollected WHERE c.collectedID = pcollectedID;
  DELETE FROM itemscollected WHERE collectedID = pcollectedID;
END //
DELIMITER ;
