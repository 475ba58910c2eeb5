DELIMITER //
-- The charges marked billable, as selectcompanycharges gives them.
CREATE PROCEDURE selectBillableCharges()
BEGIN
  SELECT c.chargeid, c.chargename, c.chargetype, c.taxable, c.rate, c.freightcurrencyid, IFNULL(fc.currencysymbol, '') Currencysymbol,
    c.TaxtableID, IFNULL(tt.TaxTableName, '') TaxTableName, c.accountItemID, IFNULL(ai.accountItemName, '') accountItemName,
    c.accountID, IFNULL(a.accountName, '') accountname, IFNULL(a.accountType, '') accounttype, c.UnitMeasure,
    c.BillaccountItemId, IFNULL(bai.accountItemName, '') BillaccountItemName, c.BillaccountId, IFNULL(ba.accountName, '') BillaccountName,
    IFNULL(ba.accountType, '') BillaccountType, c.Billable, c.CategoryId, IFNULL(cc.ChargeCategoryName, '') ChargeCategoryName
  FROM charges c
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = c.freightcurrencyid
    LEFT JOIN taxtables tt ON tt.TaxTableID = c.TaxtableID
    LEFT JOIN accountitems ai ON ai.accountItemId = c.accountItemID
    LEFT JOIN accounts a ON a.accountid = c.accountID
    LEFT JOIN accountitems bai ON bai.accountItemId = c.BillaccountItemId
    LEFT JOIN accounts ba ON ba.accountid = c.BillaccountId
    LEFT JOIN chargecategories cc ON cc.ChargeCategoryid = c.CategoryId
  WHERE c.Billable = 1
  ORDER BY c.chargename;
END //
DELIMITER ;
