DELIMITER //
CREATE PROCEDURE selectpackageitems(IN pnorrarixid INT)
BEGIN
  SELECT pk.packagetype PackageType, pk.placeofreceipt PlaceOfReceipt, pk.placeofdelivery PlaceOfDelivery, pk.packagestatus PackageStatus,
    pk.description Description, pk.Category ItemCategory, pk.description ItemDescription, pk.NoOfPkgs Quantity, pk.description ItemName
  FROM packages pk
  WHERE pk.norrarixid = pnorrarixid
  ORDER BY pk.packageid;
END //
DELIMITER ;
