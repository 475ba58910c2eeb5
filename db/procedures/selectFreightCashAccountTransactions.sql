DELIMITER //
-- The movements of the freight cash account (pAccID, an account id) in the period, with the running balance.
CREATE PROCEDURE selectFreightCashAccountTransactions(IN pdatefrom DATE, IN pdateto DATE, IN pAccID INT)
BEGIN
  SELECT t.transDate datepaid, t.transDescription TransactionDescription, t.transactionNumber ReceiptNumber, t.DrAccountName DrName, t.CrAccountName CrName,
    IF(t.DrAccountID = pAccID, t.transAmount, 0) Dr, IF(t.CrAccountID = pAccID, t.transAmount, 0) Cr,
    SUM(IF(t.DrAccountID = pAccID, t.transAmount, 0) - IF(t.CrAccountID = pAccID, t.transAmount, 0)) OVER (ORDER BY t.transDate, t.transactionID) Balance,
    '' PettyCashDetails, '' ClientName, t.VourcherNo, '' ContainerNo, '' Clientname, '' BillofLading, IFNULL(fc.currencysymbol, '') CurrencySymbol, '' ChargeName
  FROM transactions t LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
  WHERE (t.DrAccountID = pAccID OR t.CrAccountID = pAccID) AND DATE(t.transDate) BETWEEN pdatefrom AND pdateto
  ORDER BY t.transDate, t.transactionID;
END //
DELIMITER ;
