DELIMITER //
-- The transactions of one petty cash account item (pAccItemID) in the period from the books, each payment with its bill
-- of lading and container: floats in (Dr) and payments out (Cr) with
-- the running balance from what it held before.
CREATE PROCEDURE selectPettycashAccountTransactionsBL1(IN pdatefrom DATE, IN pdateto DATE, IN pAccItemID INT)
BEGIN
  DECLARE bf DECIMAL(16,2);
  SELECT IFNULL(SUM(Dr - Cr), 0) INTO bf FROM vwtransactionlines WHERE accountItemId = pAccItemID AND DATE(transDate) < pdatefrom;
  SELECT l.transDate datepaid, l.transDescription TransactionDescription, t.receiptNumber ReceiptNumber, t.DrAccountName DrName, t.CrAccountName CrName, l.Dr, l.Cr,
    bf + SUM(l.Dr - l.Cr) OVER (ORDER BY l.transDate, l.transactionID ROWS UNBOUNDED PRECEDING) Balance, IFNULL(p.Description, '') PettyCashDetails,
    IFNULL(c.clientname, '') ClientName, t.VourcherNo, IFNULL(p.ContainerNumber, '') ContainerNo, IFNULL(c.clientname, '') Clientname,
    IFNULL(p.BillofLading, '') BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol, IFNULL(ch.chargename, '') ChargeName
  FROM vwtransactionlines l
    INNER JOIN transactions t ON t.transactionID = l.transactionID
    LEFT JOIN pettycashtransactions p ON t.EntryKey = CONCAT('PETTY-', p.transactionid)
    LEFT JOIN clients c ON c.ClientId = p.customerid
    LEFT JOIN charges ch ON ch.chargeid = p.descriptionid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
  WHERE l.accountItemId = pAccItemID AND DATE(l.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY l.transDate, l.transactionID;
END //
DELIMITER ;
