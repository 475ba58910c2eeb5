DELIMITER //
-- Transactions of one bank in the period (pAccItemID narrows to one account item on either side when not 0).
CREATE PROCEDURE selectBankAccountTransactions(IN pdatefrom DATE, IN pdateto DATE, IN pbankid INT, IN pAccItemID INT)
BEGIN
  SELECT m.transDate datepaid, m.transDescription TransactionDescription, m.receiptNumber ReceiptNumber, m.DrAccountName DrName, m.CrAccountName CrName,
    IF(m.deposit, m.transAmount, 0) Dr, IF(m.deposit, 0, m.transAmount) Cr,
    SUM(IF(m.deposit, m.transAmount, -m.transAmount)) OVER (ORDER BY m.transDate, m.transactionID) Balance,
    m.VourcherNo, IFNULL(c.clientname, '') ClientName, IFNULL(n.HouseBillOfLading, '') BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol,
    IFNULL(ch.chargename, '') ChargeName
  FROM (SELECT t.*, (b.AccountID <> 0 AND t.DrAccountID = b.AccountID AND t.DrAccountItemID = b.AccountItemID) deposit
        FROM transactions t JOIN banks b ON b.bankid = t.bankID
        WHERE t.bankID = pbankid AND DATE(t.transDate) BETWEEN pdatefrom AND pdateto
          AND (IFNULL(pAccItemID, 0) = 0 OR t.DrAccountItemID = pAccItemID OR t.CrAccountItemID = pAccItemID)) m
    LEFT JOIN clients c ON c.ClientId = m.clientid
    LEFT JOIN norrarix n ON n.norrarixid = m.norrarixid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = m.CurrencyId
    LEFT JOIN charges ch ON ch.chargeid = m.chargeid
  ORDER BY m.transDate, m.transactionID;
END //
DELIMITER ;
