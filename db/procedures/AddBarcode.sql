DELIMITER //
CREATE PROCEDURE AddBarcode(IN pPackageID INT, IN pBarcode BLOB)
BEGIN
  UPDATE packages SET Barcode = pBarcode WHERE packageid = pPackageID;
END //
DELIMITER ;
