DELIMITER //
CREATE PROCEDURE selectFixedAssetCharges()
BEGIN
  SELECT p.ProductItemID, p.ProductItemID chargeid, p.chargename, p.chargetype, p.TaxTableID, p.accountItemID accountItemId, IFNULL(ai.accountItemName, '') accountItemName,
    p.accountID accountid, IFNULL(a.accountName, '') accountName, IFNULL(a.accountType, '') accountType, p.CType
  FROM productitems p
    LEFT JOIN accounts a ON a.accountid = p.accountID
    LEFT JOIN accountitems ai ON ai.accountItemId = p.accountItemID
  WHERE p.InActive = 0 AND (a.accountType = 'Fixed Assets' OR a.subaccountType = 'Fixed Assets' OR p.CType LIKE 'Fixed%')
  ORDER BY p.chargename;
END //
DELIMITER ;
