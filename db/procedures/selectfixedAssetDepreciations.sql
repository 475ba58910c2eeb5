DELIMITER //
CREATE PROCEDURE selectfixedAssetDepreciations(IN pAssetID INT)
BEGIN
  SELECT DepreciationID, AssetID, AccPeriodYr, Depreciation, NetBookValue, Recorded FROM fixedassetdepreciations WHERE AssetID = pAssetID ORDER BY AccPeriodYr;
END //
DELIMITER ;
