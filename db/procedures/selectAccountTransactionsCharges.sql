DELIMITER //
-- The lines of the books on the account item a charge is kept under (charges.accountItemID) in the period, with its
-- balance running from what it held before.
CREATE PROCEDURE selectAccountTransactionsCharges(IN pdatefrom DATE, IN pdateto DATE, IN pChargeID INT, IN pCurrencyId INT)
BEGIN
  DECLARE bf DECIMAL(16,2);
  SELECT IFNULL(SUM(l.Dr - l.Cr), 0) INTO bf FROM vwtransactionlines l
  WHERE l.accountItemId = (SELECT accountItemID FROM charges WHERE chargeid = pChargeID) AND DATE(l.transDate) < pdatefrom AND (IFNULL(pCurrencyId, 0) = 0 OR l.CurrencyId = pCurrencyId);
  SELECT l.transDate datepaid, l.transDescription TransactionDescription, t.receiptNumber ReceiptNumber, t.DrAccountName DrName, t.CrAccountName CrName,
    l.Dr, l.Cr, bf + SUM(l.Dr - l.Cr) OVER (ORDER BY l.transDate, l.transactionID, l.Cr ROWS UNBOUNDED PRECEDING) Balance, '' PettyCashDetails,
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
  WHERE l.accountItemId = (SELECT accountItemID FROM charges WHERE chargeid = pChargeID) AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto AND (IFNULL(pCurrencyId, 0) = 0 OR l.CurrencyId = pCurrencyId)
  ORDER BY l.transDate, l.transactionID, l.Cr;
END //
DELIMITER ;
