DELIMITER //
-- Deletes an asset with its depreciation charges, taking their entries (FA-<id>, DEPR-<id>, DISCARD-<id>) out of the books (rule in
-- postTransaction).
CREATE PROCEDURE DeleteFixedAsset(IN pAssetID INT)
BEGIN
  DECLARE done INT DEFAULT 0;
  DECLARE depID INT;
  DECLARE deps CURSOR FOR SELECT DepreciationID FROM fixedassetdepreciations WHERE AssetID = pAssetID;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  OPEN deps;
  depLoop: LOOP
    FETCH deps INTO depID;
    IF done THEN LEAVE depLoop; END IF;
    CALL unpostTransactions(CONCAT('DEPR-', depID));
  END LOOP;
  CLOSE deps;
  CALL unpostTransactions(CONCAT('FA-', pAssetID));
  CALL unpostTransactions(CONCAT('DISCARD-', pAssetID));
  DELETE FROM fixedassetdepreciations WHERE AssetID = pAssetID;
  DELETE FROM fixedassets WHERE assetID = pAssetID;
END //
DELIMITER ;
