DELIMITER //
CREATE PROCEDURE addsupplier(IN pname VARCHAR(150), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN pfax VARCHAR(100), IN pcountry VARCHAR(100), IN pType VARCHAR(50))
BEGIN
  INSERT INTO suppliers (Suppliername, Supplieraddress, Suppliercity, Supplieremail, Supplierphone, Supplierfax, Suppliercountry, SupplierType) VALUES (pname, paddress, pcity, pemail, pphone, pfax, pcountry, pType);
END
 //
DELIMITER ;
