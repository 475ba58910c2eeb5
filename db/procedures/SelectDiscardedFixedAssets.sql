DELIMITER //
-- The assets taken out of use (DiscardFixedAsset), as SelectFixedAssets lists those in use.
CREATE PROCEDURE SelectDiscardedFixedAssets()
BEGIN
  SELECT * FROM vwfixedassets WHERE Discarded = 1 ORDER BY assetTypeName, Description;
END //
DELIMITER ;
