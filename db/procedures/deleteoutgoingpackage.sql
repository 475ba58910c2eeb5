DELIMITER //
-- Removes an outgoing record and puts its quantity back on the package.
CREATE PROCEDURE deleteoutgoingpackage(IN poutgoingpackageID INT)
BEGIN
  UPDATE packages p INNER JOIN outgoingpackages o ON o.PackageID = p.packageid
    SET p.PkgQtyLeft = p.PkgQtyLeft + o.OutgoingQty WHERE o.outgoingpackageID = poutgoingpackageID;
  DELETE FROM outgoingpackages WHERE outgoingpackageID = poutgoingpackageID;
END //
DELIMITER ;
