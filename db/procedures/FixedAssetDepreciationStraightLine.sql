DELIMITER //
-- Depreciates asset pAssetID straight line up to pAssetyear: its yearly rate on the cost for each whole month since it
-- was acquired or last depreciated, never below its salvage value. The charge is kept in fixedassetdepreciations,
-- lowers the asset's net book value and reaches the books as DEPR-<id> (rule in postTransaction): the depreciation
-- expense account debited, accumulated depreciation credited.
CREATE PROCEDURE FixedAssetDepreciationStraightLine(IN pAssetID INT, IN puserID INT, IN pCurrencyId INT, IN pExchangeRate DECIMAL(16,6), IN pAssetyear DATETIME)
BEGIN
  DECLARE since DATE;
  DECLARE months INT DEFAULT 0;
  DECLARE amt DECIMAL(16,2) DEFAULT 0;
  SELECT IFNULL((SELECT MAX(AccPeriodYr) FROM fixedassetdepreciations WHERE AssetID = pAssetID), DateAcquired) INTO since FROM fixedassets WHERE assetID = pAssetID;
  SET months = TIMESTAMPDIFF(MONTH, since, DATE(pAssetyear));
  IF months > 0 THEN
    SELECT LEAST(ROUND(OriginalValue * DepreciationPercent * months / 12, 2), GREATEST(netBookValue - SalvageValue, 0)) INTO amt FROM fixedassets WHERE assetID = pAssetID;
  END IF;
  IF amt > 0 THEN
    UPDATE fixedassets SET netBookValue = netBookValue - amt WHERE assetID = pAssetID;
    INSERT INTO fixedassetdepreciations (AssetID, AccPeriodYr, Depreciation, NetBookValue, Recorded)
    SELECT pAssetID, DATE(pAssetyear), amt, netBookValue, 1 FROM fixedassets WHERE assetID = pAssetID;
    CALL postTransaction(CONCAT('DEPR-', LAST_INSERT_ID()), amt, pAssetyear, (SELECT CONCAT('DEPRECIATION ', Description) FROM fixedassets WHERE assetID = pAssetID),
      (SELECT ExpenseAccountID FROM fixedassets WHERE assetID = pAssetID),
      (SELECT MIN(ai.accountItemId) FROM fixedassets f JOIN accountitems ai ON ai.accountid = f.ExpenseAccountID WHERE f.assetID = pAssetID), 0,
      (SELECT DeprAccountID FROM fixedassets WHERE assetID = pAssetID), (SELECT DeprAccountItemID FROM fixedassets WHERE assetID = pAssetID), 0,
      (SELECT CurrencyId FROM fixedassets WHERE assetID = pAssetID), puserID, '');
  END IF;
END //
DELIMITER ;
