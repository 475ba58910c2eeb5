DELIMITER //
-- Quotation / warehouse invoice with "Rates" ticked: the charges priced in the currency picked, with their rate.
CREATE PROCEDURE selectchargeratesbyCurrency(IN pcurrencyid INT)
BEGIN
  SELECT c.chargeid, c.chargename, c.chargetype, c.taxable, c.rate, c.TaxtableID, IFNULL(t.TaxTableName, '') TaxTableName, c.accountItemID,
    IFNULL(ai.accountItemName, '') accountItemName, c.accountID, IFNULL(a.accountName, '') accountname, IFNULL(a.accountType, '') accounttype, c.UnitMeasure
  FROM charges c
    LEFT JOIN taxtables t ON t.TaxTableID = c.TaxtableID
    LEFT JOIN accountitems ai ON ai.accountItemId = c.accountItemID
    LEFT JOIN accounts a ON a.accountid = c.accountID
  WHERE c.freightcurrencyid = pcurrencyid AND c.InActive = 0
  ORDER BY c.chargename;
END //
DELIMITER ;
