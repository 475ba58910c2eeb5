DELIMITER //
-- Takes an asset out of use and off the books as DISCARD-<assetID> (rule in postTransaction): its cost account item
-- credited with what it cost, its accumulated depreciation debited with what has been charged on it, and what is left of
-- its value (the net book value) written off to its depreciation expense account.
CREATE PROCEDURE DiscardFixedAsset(IN pFixedAssetID INT)
BEGIN
  DECLARE vCost, vNBV DECIMAL(16,2) DEFAULT 0;
  DECLARE vCostAcc, vCostItem, vDeprAcc, vDeprItem, vExpAcc, vExpItem, vCur INT DEFAULT 0;
  DECLARE vDesc VARCHAR(500) DEFAULT '';
  IF (SELECT Discarded FROM fixedassets WHERE assetID = pFixedAssetID) = 0 THEN
    SELECT OriginalValue, netBookValue, CostAccountID, CostAccountItemID, DeprAccountID, DeprAccountItemID, ExpenseAccountID,
      IFNULL((SELECT MIN(ai.accountItemId) FROM accountitems ai WHERE ai.accountid = f.ExpenseAccountID), 0), CurrencyId, CONCAT('ASSET DISCARDED ', Description)
      INTO vCost, vNBV, vCostAcc, vCostItem, vDeprAcc, vDeprItem, vExpAcc, vExpItem, vCur, vDesc
      FROM fixedassets f WHERE assetID = pFixedAssetID;
    UPDATE fixedassets SET Discarded = 1 WHERE assetID = pFixedAssetID;
    CALL postTransaction(CONCAT('DISCARD-', pFixedAssetID), vCost - vNBV, NOW(), vDesc, vDeprAcc, vDeprItem, 0, vCostAcc, vCostItem, 0, vCur, 0, '');
    CALL postTransaction(CONCAT('DISCARD-', pFixedAssetID), vNBV, NOW(), vDesc, vExpAcc, vExpItem, 0, vCostAcc, vCostItem, 0, vCur, 0, '');
  END IF;
END //
DELIMITER ;
