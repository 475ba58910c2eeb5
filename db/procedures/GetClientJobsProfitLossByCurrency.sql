DELIMITER //
-- Job Profitability Analysis: each job (house BL) of the customer (every customer when pClientId is 0) opened in the
-- period, with what it was invoiced (less discounts), what was spent on it (petty cash, expenses and disbursements
-- charged to the house) and the profit or loss, in the invoices' currency (the local one where it has none).
CREATE PROCEDURE GetClientJobsProfitLossByCurrency(IN pDateFrom DATE, IN pDateTo DATE, IN pClientId INT)
BEGIN
  SELECT j.HouseBillOfLading, j.ContainerMix, j.CurrencySymbol, j.TotalIncome, j.TotalExpenses, j.TotalIncome - j.TotalExpenses ProfitLoss, j.DateDocReceived, j.ClientName
  FROM (
    SELECT n.HouseBillOfLading, IFNULL(om.ContainerMix, '') ContainerMix,
      IFNULL((SELECT fc.currencysymbol FROM clientinvoices ci JOIN freightcurrencies fc ON fc.freightcurrencyid = ci.freightcurrencyid WHERE ci.houseid = n.norrarixid LIMIT 1),
        IFNULL((SELECT currencyname FROM currency LIMIT 1), '')) CurrencySymbol,
      IFNULL((SELECT SUM(ci.invoiceamount - ci.discountamount) FROM clientinvoices ci WHERE ci.houseid = n.norrarixid), 0) TotalIncome,
      IFNULL((SELECT SUM(t.expenseamount) FROM pettycashtransactions t WHERE t.houseid = n.norrarixid), 0)
        + IFNULL((SELECT SUM(x.expenseamount) FROM expensestransactions x WHERE x.houseid = n.norrarixid), 0)
        + IFNULL((SELECT SUM(d.masterchargeamount) FROM masterexpensesdetails d WHERE d.houseid = n.norrarixid), 0) TotalExpenses,
      DATE(n.stamp) DateDocReceived, IFNULL(c.clientname, '') ClientName
    FROM norrarix n
      LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
      LEFT JOIN clients c ON c.ClientId = n.clientid
    WHERE (IFNULL(pClientId, 0) = 0 OR n.clientid = pClientId) AND DATE(n.stamp) BETWEEN pDateFrom AND pDateTo) j
  ORDER BY j.DateDocReceived, j.HouseBillOfLading;
END //
DELIMITER ;
