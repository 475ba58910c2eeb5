DELIMITER //
-- The lines of the books that carry one house (transactions.norrarixid: its invoices, receipts and expenses posted on
-- it), with the balance they make, as the account statements list lines (selectAccountTransactionsItems).
CREATE PROCEDURE selectBLAccountTransactions(IN phseID INT)
BEGIN
  SELECT l.transDate datepaid, l.transDescription TransactionDescription, t.receiptNumber ReceiptNumber, t.DrAccountName DrName, t.CrAccountName CrName,
    l.Dr, l.Cr, SUM(l.Dr - l.Cr) OVER (ORDER BY l.transDate, l.transactionID, l.Cr ROWS UNBOUNDED PRECEDING) Balance, '' PettyCashDetails,
    IFNULL(c.clientname, '') ClientName, t.VourcherNo, IFNULL(om.ContainerNumber, '') ContainerNo, IFNULL(c.clientname, '') Clientname,
    IFNULL(n.HouseBillOfLading, '') BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(ch.chargename, IFNULL(ai.accountItemName, '')) ChargeName
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN accountitems ai ON ai.accountItemId = l.accountItemId
    LEFT JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN clients c ON c.ClientId = IF(t.clientid <> 0, t.clientid, n.clientid)
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
    LEFT JOIN charges ch ON ch.chargeid = t.chargeid
  WHERE t.norrarixid = phseID AND phseID <> 0
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
