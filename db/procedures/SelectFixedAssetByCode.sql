DELIMITER //
-- The assets in use whose code (or description, serial or registration number) holds what is typed in the search.
CREATE PROCEDURE SelectFixedAssetByCode(IN pAssetCode VARCHAR(100))
BEGIN
  SELECT * FROM vwfixedassets
  WHERE Discarded = 0 AND (AssetCode LIKE CONCAT('%', pAssetCode, '%') OR Description LIKE CONCAT('%', pAssetCode, '%')
    OR SerialNo LIKE CONCAT('%', pAssetCode, '%') OR RegistrationNo LIKE CONCAT('%', pAssetCode, '%'))
  ORDER BY assetTypeName, Description;
END //
DELIMITER ;
