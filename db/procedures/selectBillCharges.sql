DELIMITER //
-- Charges a bill can be made for, with the bill (cost) account and the sale account.
CREATE PROCEDURE selectBillCharges()
BEGIN
  SELECT c.chargeid, c.chargename, c.chargetype, c.taxable, c.rate, c.TaxtableID taxTableID, IFNULL(tt.TaxTableName, '') taxTableName,
    IF(c.BillaccountId <> 0, c.BillaccountItemId, c.accountItemID) accountItemId, IFNULL(ai.accountItemName, '') accountItemName,
    IF(c.BillaccountId <> 0, c.BillaccountId, c.accountID) accountid, IFNULL(a.accountName, '') accountName, IFNULL(a.accountType, '') accountType,
    IFNULL(a.accountcategoryid, 0) accountCategoryId, c.UnitMeasure Unitmeasure, c.chargetype CType, 0.00 CostPrice, 0.00 Qty,
    IF(c.BillaccountId <> 0, c.BillaccountId, c.accountID) costAccountID, IFNULL(a.accountName, '') costAccountName, IFNULL(a.accountType, '') costAccountType,
    c.accountID saleAccountID, IFNULL(sa.accountName, '') saleAccountName, IFNULL(sa.accountType, '') saleAccountType
  FROM charges c
    LEFT JOIN taxtables tt ON tt.TaxTableID = c.TaxtableID
    LEFT JOIN accountitems ai ON ai.accountItemId = IF(c.BillaccountId <> 0, c.BillaccountItemId, c.accountItemID)
    LEFT JOIN accounts a ON a.accountid = IF(c.BillaccountId <> 0, c.BillaccountId, c.accountID)
    LEFT JOIN accounts sa ON sa.accountid = c.accountID
  WHERE c.InActive = 0
  ORDER BY c.chargename;
END //
DELIMITER ;
