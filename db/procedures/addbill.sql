DELIMITER //
-- A vendor's bill; gives back that vendor's unpaid bills.
CREATE PROCEDURE addbill(IN pbillamount DECIMAL(16,2), IN pvendorid INT, IN puserid INT, IN pInvoicenumber VARCHAR(100), IN pbillDate DATE, IN pchargeid INT,
  IN pDescription VARCHAR(500), IN pBillPayByDate DATE, IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pDrAccountName VARCHAR(200),
  IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountName VARCHAR(200), IN pCrAccountType VARCHAR(50), IN pTaxPaid DECIMAL(16,2), IN pTaxTableID INT,
  IN pQty INT, IN pCostPrice DECIMAL(16,2), IN pCurrencyId INT, IN pCurrencyRate DECIMAL(16,6))
BEGIN
  DECLARE newID INT;
  INSERT INTO bills (vendorid, chargeid, billinvoicenumber, billdate, billPayBydate, billDescription, billamount, billTaxPaid, TaxTableID, BillQty, BillCostPrice,
    CurrencyId, CurrencyRate, DrAccountID, DrAccountItemID, DrAccountType, DrAccountName, CrAccountID, CrAccountItemID, CrAccountType, CrAccountName, userid)
  VALUES (pvendorid, pchargeid, IFNULL(pInvoicenumber, ''), pbillDate, pBillPayByDate, IFNULL(pDescription, ''), pbillamount, IFNULL(pTaxPaid, 0), IFNULL(pTaxTableID, 0),
    IFNULL(pQty, 1), IFNULL(pCostPrice, 0), IFNULL(pCurrencyId, 0), IFNULL(pCurrencyRate, 1), IFNULL(pDrAccountID, 0), IFNULL(pDrAccountItemID, 0),
    IFNULL(pDrAccountType, ''), IFNULL(pDrAccountName, ''), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''), IFNULL(pCrAccountName, ''), puserid);
  SET newID = LAST_INSERT_ID();
  -- The bill reaches the books (rule in postTransaction): its expense item is debited, the payable credited.
  CALL postTransaction(CONCAT('BILL-', newID), pbillamount, pbillDate, CONCAT('BILL ', IFNULL(pInvoicenumber, ''), ' ',
    IFNULL((SELECT shippingagentname FROM shippingagents WHERE shippingagentid = pvendorid), ''), ' ', IFNULL(pDescription, '')),
    pDrAccountID, pDrAccountItemID, 0, pCrAccountID, pCrAccountItemID, 0, pCurrencyId, puserid, pInvoicenumber);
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
  WHERE b.vendorid = pvendorid AND b.billamount - b.billtotalpaid > 0
  ORDER BY b.billdate, b.billid;
END //
DELIMITER ;
