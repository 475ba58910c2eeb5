DELIMITER //
-- Bills dated in the period with what was paid on each during the period and overall.
CREATE PROCEDURE SelectBillAndBillPayments(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT b.billid, b.billinvoicenumber, b.billdate, b.billDescription, b.billDescription BillDetails, b.billamount, b.billamount billTotal, b.billtotalpaid,
    b.billamount - b.billtotalpaid billbalance, b.BillQty, b.BillCostPrice, b.CurrencyRate, b.CurrencyRate ExchangeRate, IFNULL(fc.currencysymbol, '') CurrencySymbol,
    IFNULL(sa.shippingagentname, '') VendorName, IFNULL(ch.chargename, '') ChargeName, IFNULL(ch.UnitMeasure, '') UnitMeasure,
    IFNULL(ai.accountItemName, '') AccountItemName, IFNULL(p.paidInPeriod, 0) billamountpaid, IFNULL(p.paidInPeriod, 0) TotalAmountPaidDuringPeriod,
    b.billamount - b.billtotalpaid RemainingBalance
  FROM bills b
    LEFT JOIN (SELECT billid, SUM(amountpaid) paidInPeriod FROM billpayments WHERE DATE(DatePaid) BETWEEN pdatefrom AND pdateto GROUP BY billid) p ON p.billid = b.billid
    LEFT JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
    LEFT JOIN charges ch ON ch.chargeid = b.chargeid
    LEFT JOIN accountitems ai ON ai.accountItemId = b.DrAccountItemID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = b.CurrencyId
  WHERE b.billdate BETWEEN pdatefrom AND pdateto OR p.billid IS NOT NULL
  ORDER BY b.billdate, b.billid;
END //
DELIMITER ;
