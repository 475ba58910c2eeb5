DELIMITER //
CREATE PROCEDURE deleteproductitem(IN pProductItemID INT)
BEGIN
  DELETE FROM productitems WHERE ProductItemID = pProductItemID;
END //
DELIMITER ;
