DELIMITER //
CREATE PROCEDURE SelectSupplierBySuppliers()
BEGIN
  SELECT SupplierId, Suppliername, Supplieraddress, Suppliercity, Supplieremail, Supplierphone, Supplierfax, Suppliercountry, SupplierType
  FROM suppliers ORDER BY Suppliername;
END //
DELIMITER ;
