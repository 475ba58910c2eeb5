DELIMITER //
-- Petty cash statement, transactions: the floats put into petty cash (pettycash, in the currency of the petty cash item
-- pAccItemID) and the payments made out of the item (pettycashtransactions) in the period, one row each, with the
-- balance running from what the item held before in the books (selectPettycashAccountTransactionsSummary gives the
-- book lines themselves).
CREATE PROCEDURE selectPettycashAccountTransactions(IN pdatefrom DATE, IN pdateto DATE, IN pAccItemID INT)
BEGIN
  DECLARE bf DECIMAL(16,2);
  DECLARE vCur INT;
  SELECT IFNULL(SUM(Dr - Cr), 0) INTO bf FROM vwtransactionlines WHERE accountItemId = pAccItemID AND DATE(transDate) < pdatefrom;
  SELECT a.CurrencyID INTO vCur FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemId = pAccItemID;
  SELECT s.datepaid, s.TransactionDescription, s.ReceiptNumber, s.DrName, s.CrName, s.Dr, s.Cr,
    bf + SUM(s.Dr - s.Cr) OVER (ORDER BY s.datepaid, s.ord, s.id ROWS UNBOUNDED PRECEDING) Balance, s.PettyCashDetails, s.ClientName, s.VourcherNo, s.ContainerNo,
    s.ClientName Clientname, s.BillofLading, s.CurrencySymbol, s.ChargeName
  FROM (
    SELECT p.pettycashday datepaid, CONCAT('PETTY CASH FLOAT ', p.paymode, IF(p.chequenumber = '', '', CONCAT(' CHQ ', p.chequenumber))) TransactionDescription, '' ReceiptNumber,
      'Petty Cash' DrName, p.account CrName, p.pettycashamount Dr, 0 Cr, '' PettyCashDetails, '' ClientName, p.chequenumber VourcherNo, '' ContainerNo, '' BillofLading,
      IFNULL(fc.currencysymbol, '') CurrencySymbol, '' ChargeName, 0 ord, p.pettycashid id
    FROM pettycash p LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = p.CurrencyId
    WHERE p.pettycashday BETWEEN pdatefrom AND pdateto AND p.CurrencyId = vCur
    UNION ALL
    SELECT DATE(t.expensedate), CONCAT('PETTY CASH ', IFNULL(ch.chargename, ''), ' ', t.Description), '', IFNULL(ch.chargename, ''), 'Petty Cash', 0, t.expenseamount,
      t.Description, IFNULL(c.clientname, ''), t.VourcherNo, t.ContainerNumber, t.BillofLading, IFNULL(fc.currencysymbol, ''), IFNULL(ch.chargename, ''), 1, t.transactionid
    FROM pettycashtransactions t
      LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
      LEFT JOIN clients c ON c.ClientId = t.customerid
      LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
    WHERE t.CrAccountItemID = pAccItemID AND DATE(t.expensedate) BETWEEN pdatefrom AND pdateto) s
  ORDER BY s.datepaid, s.ord, s.id;
END //
DELIMITER ;
