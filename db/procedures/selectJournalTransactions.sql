DELIMITER //
CREATE PROCEDURE selectJournalTransactions(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT t.transDate datepaid, t.transDescription TransactionDescription, t.receiptNumber ReceiptNumber, t.DrAccountName DrName, t.CrAccountName CrName,
    t.transAmount Dr, t.transAmount Cr, 0 Balance, '' PettyCashDetails, IFNULL(c.clientname, '') ClientName, t.VourcherNo, IFNULL(om.ContainerNumber, '') ContainerNo,
    IFNULL(c.clientname, '') Clientname, IFNULL(om.BillOfLading, '') BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(ch.chargename, '') ChargeName
  FROM transactions t
    LEFT JOIN clients c ON c.ClientId = t.clientid
    LEFT JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = n.oceanmasterid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
    LEFT JOIN charges ch ON ch.chargeid = t.chargeid
  WHERE DATE(t.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY t.transDate, t.transactionID;
END //
DELIMITER ;
