DELIMITER //
CREATE PROCEDURE deletesupplier(IN psupplierid INT)
BEGIN
  DELETE FROM suppliers WHERE SupplierId = psupplierid;
END
 //
DELIMITER ;
