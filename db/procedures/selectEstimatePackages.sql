DELIMITER //
CREATE PROCEDURE selectEstimatePackages(IN pEstimateID INT)
BEGIN
  SELECT pk.packagetype PackageType, pk.placeofreceipt PlaceOfReceipt, pk.placeofdelivery PlaceOfDelivery, pk.packagestatus PackageStatus,
    pk.description Description, pk.Category ItemCategory, pk.description ItemDescription, pk.NoOfPkgs Quantity, pk.description ItemName
  FROM estimates e INNER JOIN packages pk ON pk.norrarixid = e.houseid
  WHERE e.estimateid = pEstimateID;
END //
DELIMITER ;
