DELIMITER //
-- What is owed to each vendor, by currency, aged by the bills' dates: up to 7 days, 8 to 30, 31 to 60, 61 to 90 and
-- over 90 days old.
CREATE PROCEDURE VendorBillAgeAnalysis()
BEGIN
  SELECT SUM(IF(DATEDIFF(CURDATE(), b.billdate) <= 7, bal, 0)) week1, SUM(IF(DATEDIFF(CURDATE(), b.billdate) BETWEEN 8 AND 30, bal, 0)) a8To30Days,
    SUM(IF(DATEDIFF(CURDATE(), b.billdate) BETWEEN 31 AND 60, bal, 0)) a31To60Days, SUM(IF(DATEDIFF(CURDATE(), b.billdate) BETWEEN 61 AND 90, bal, 0)) a61To90Days,
    SUM(IF(DATEDIFF(CURDATE(), b.billdate) > 90, bal, 0)) Over90Days, SUM(bal) total, IFNULL(sa.shippingagentname, '') VendorName,
    IFNULL(sa.shippingagentphone, '') VendorPhone, CAST(b.vendorid AS CHAR) ClientId, CAST(b.CurrencyId AS CHAR) currencyid, IFNULL(fc.currencysymbol, '') currencysymbol,
    IFNULL(a.accountType, '') AccType, IFNULL(a.accountName, '') accName, IFNULL(ai.accountItemName, '') accItemName, 0 Dr, SUM(bal) Cr
  FROM (SELECT bills.*, billamount - billtotalpaid bal FROM bills WHERE billamount - billtotalpaid > 0) b
    LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyId
    LEFT JOIN accounts a ON a.accountid = b.CrAccountID
    LEFT JOIN accountitems ai ON ai.accountItemId = b.CrAccountItemID
  GROUP BY b.vendorid, sa.shippingagentname, sa.shippingagentphone, b.CurrencyId, fc.currencysymbol, a.accountType, a.accountName, ai.accountItemName
  ORDER BY VendorName;
END //
DELIMITER ;
