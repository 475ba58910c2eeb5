DELIMITER //
-- The money of the period: every line of the books on a bank, cash or petty cash item, money in as Dr and out as Cr,
-- with the entry's two sides and the running balance.
CREATE PROCEDURE selectCashFlowTransactionsPeriod(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT l.transDate datepaid, t.transDescription TransactionDescription, t.receiptNumber ReceiptNumber, t.DrAccountName DrName, t.CrAccountName CrName,
    l.Dr, l.Cr, SUM(l.Dr - l.Cr) OVER (ORDER BY l.transDate, l.transactionID, l.Cr ROWS UNBOUNDED PRECEDING) Balance, '' PettyCashDetails,
    IFNULL(c.clientname, '') ClientName, t.VourcherNo, IFNULL(om.ContainerNumber, '') ContainerNo, IFNULL(c.clientname, '') Clientname,
    IFNULL(om.BillOfLading, '') BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(ch.chargename, '') ChargeName
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN clients c ON c.ClientId = t.clientid
    LEFT JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
    LEFT JOIN charges ch ON ch.chargeid = t.chargeid
  WHERE DATE(l.transDate) BETWEEN pdatefrom AND pdateto AND (l.bankid <> 0 OR ai.accountItemName IN ('Checking Account', 'Cash', 'Petty Cash'))
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
