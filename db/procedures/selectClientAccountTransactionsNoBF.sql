DELIMITER //
-- The lines of the books on one account (all its items) in the currency in the period with the balance they make in it
-- (nothing brought forward),
-- as SelectAccountTransactions1 lists them.
CREATE PROCEDURE selectClientAccountTransactionsNoBF(IN pdatefrom DATE, IN pdateto DATE, IN pAccID INT, IN pCurrencyIdID INT)
BEGIN
  SELECT l.transDate datepaid, l.transDescription TransactionDescription, t.receiptNumber ReceiptNumber, t.DrAccountName DrName, t.CrAccountName CrName,
    l.Dr, l.Cr, SUM(l.Dr - l.Cr) OVER (ORDER BY l.transDate, l.transactionID, l.Cr ROWS UNBOUNDED PRECEDING) Balance, '' PettyCashDetails,
    IFNULL(c.clientname, '') ClientName, t.VourcherNo, IFNULL(om.ContainerNumber, '') ContainerNo, IFNULL(c.clientname, '') Clientname,
    IFNULL(om.BillOfLading, '') BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(ch.chargename, IFNULL(ai.accountItemName, '')) ChargeName
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN clients c ON c.ClientId = t.clientid
    LEFT JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
    LEFT JOIN charges ch ON ch.chargeid = t.chargeid
  WHERE l.accountid = pAccID AND (IFNULL(pCurrencyIdID, 0) = 0 OR l.CurrencyId = pCurrencyIdID) AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
