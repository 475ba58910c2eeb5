DELIMITER //
-- The statement of one bank in the period from the books: money into it (Dr) and out of it (Cr), with the running
-- balance from what it held before the period (pAccItemID narrows to entries touching that account item when not 0).
CREATE PROCEDURE selectBankAccountTransactions(IN pdatefrom DATE, IN pdateto DATE, IN pbankid INT, IN pAccItemID INT)
BEGIN
  DECLARE bf DECIMAL(16,2);
  SELECT IFNULL(SUM(IF(DrBankID = pbankid, transAmount, 0) - IF(CrBankID = pbankid, transAmount, 0)), 0) INTO bf
  FROM transactions WHERE (DrBankID = pbankid OR CrBankID = pbankid) AND DATE(transDate) < pdatefrom;
  SELECT m.transDate datepaid, m.transDescription TransactionDescription, m.receiptNumber ReceiptNumber, m.DrAccountName DrName, m.CrAccountName CrName,
    IF(m.DrBankID = pbankid, m.transAmount, 0) Dr, IF(m.CrBankID = pbankid, m.transAmount, 0) Cr,
    bf + SUM(IF(m.DrBankID = pbankid, m.transAmount, 0) - IF(m.CrBankID = pbankid, m.transAmount, 0)) OVER (ORDER BY m.transDate, m.transactionID) Balance,
    m.VourcherNo, IFNULL(c.clientname, '') ClientName, IFNULL(n.HouseBillOfLading, '') BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol,
    IFNULL(ch.chargename, '') ChargeName
  FROM transactions m
    LEFT JOIN clients c ON c.ClientId = m.clientid
    LEFT JOIN norrarix n ON n.norrarixid = m.norrarixid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = m.CurrencyId
    LEFT JOIN charges ch ON ch.chargeid = m.chargeid
  WHERE (m.DrBankID = pbankid OR m.CrBankID = pbankid) AND DATE(m.transDate) BETWEEN pdatefrom AND pdateto
    AND (IFNULL(pAccItemID, 0) = 0 OR m.DrAccountItemID = pAccItemID OR m.CrAccountItemID = pAccItemID)
  ORDER BY m.transDate, m.transactionID;
END //
DELIMITER ;
