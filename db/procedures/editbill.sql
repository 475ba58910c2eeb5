DELIMITER //
CREATE PROCEDURE editbill(IN pbillid INT, IN pInvoicenumber VARCHAR(100), IN pbillDate DATE, IN pBillPayByDate DATE)
BEGIN
  -- A pay-by date the screen leaves unset (its least value) keeps the stored one.
  UPDATE bills SET billinvoicenumber = IFNULL(pInvoicenumber, billinvoicenumber), billdate = IFNULL(pbillDate, billdate),
    billPayBydate = IF(IFNULL(pBillPayByDate, '0001-01-01') < '1900-01-01', billPayBydate, pBillPayByDate)
  WHERE billid = pbillid;
  -- The bill's entry follows its date and number (rule in postTransaction).
  UPDATE transactions SET transDate = (SELECT billdate FROM bills WHERE billid = pbillid), VourcherNo = IFNULL(pInvoicenumber, VourcherNo)
  WHERE EntryKey = CONCAT('BILL-', pbillid);
  SELECT b.billid, b.billamount, b.billtotalpaid, b.billamount - b.billtotalpaid billbalance, b.vendorid, IFNULL(sa.shippingagentname, '') VendorName,
    IFNULL(sa.shippingagentname, '') ShippingAgentname, IFNULL(sa.shippingagentname, '') shippingagentname, b.chargeid, IFNULL(ch.chargename, '') chargename,
    IFNULL(ch.chargetype, '') chargeType, b.billinvoicenumber, b.billdate, b.billDescription, IFNULL(b.billPayBydate, b.billdate) billPayBydate, b.billTaxPaid,
    b.CrAccountID BillAccountId, IFNULL(a.accountName, b.CrAccountName) AccountName, IFNULL(a.accountType, b.CrAccountType) AccountType, b.BillQty, b.BillCostPrice,
    b.CurrencyId, IFNULL(fc.freightcurrency, '') CurrencyName, b.CurrencyRate ExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol,
    b.CrAccountItemID BillAccountItemId, IFNULL(ai.accountItemName, '') accountItemName, b.WithholdingTax
  FROM bills b
    LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
    LEFT JOIN charges ch ON ch.chargeid = b.chargeid
    LEFT JOIN accounts a ON a.accountid = b.CrAccountID
    LEFT JOIN accountitems ai ON ai.accountItemId = b.CrAccountItemID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyId
  WHERE b.vendorid = (SELECT vendorid FROM bills WHERE billid = pbillid) AND b.billamount - b.billtotalpaid > 0
  ORDER BY b.billdate, b.billid;
END //
DELIMITER ;
