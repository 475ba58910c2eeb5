DELIMITER //
CREATE PROCEDURE editsupplier(IN psupplierid INT, IN pname VARCHAR(150), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN pfax VARCHAR(100), IN pcountry VARCHAR(100), IN pType VARCHAR(50))
BEGIN
  UPDATE suppliers SET Suppliername = pname, Supplieraddress = paddress, Suppliercity = pcity, Supplieremail = pemail, Supplierphone = pphone, Supplierfax = pfax, Suppliercountry = pcountry, SupplierType = pType WHERE SupplierId = psupplierid;
END
 //
DELIMITER ;
