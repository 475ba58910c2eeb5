DELIMITER //
CREATE PROCEDURE deleteitem(IN pitemid INT)
BEGIN
  DECLARE pkg INT DEFAULT 0;
  SELECT packageid INTO pkg FROM items WHERE itemid = pitemid;
  DELETE FROM items WHERE itemid = pitemid;
  UPDATE packages SET NoOfItemsInPkg = (SELECT IFNULL(SUM(quantity), 0) FROM items WHERE packageid = pkg) WHERE packageid = pkg;
END //
DELIMITER ;
