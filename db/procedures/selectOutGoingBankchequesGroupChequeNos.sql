DELIMITER //
-- OutGoing Cheques, by cheque: the money paid out of the banks by cheque in the period as the books hold it (entries
-- crediting a bank with a cheque number), one row a cheque number and bank with its total and what it paid.
CREATE PROCEDURE selectOutGoingBankchequesGroupChequeNos(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT IFNULL(fc.currencysymbol, '') currencysymbol, GROUP_CONCAT(DISTINCT t.transDescription ORDER BY t.transactionID SEPARATOR '; ') description,
    IFNULL(MAX(c.clientname), '') clientname, '' vendortype, GROUP_CONCAT(DISTINCT t.DrAccountName SEPARATOR ', ') ShippingAgentName,
    IFNULL(MAX(n.HouseBillOfLading), '') Housebilloflading, MIN(t.transDate) chequedate, '' ContainerMix, 'Cr' DrCr, MIN(t.EntryKey) transaction,
    SUM(t.transAmount) chequeamount, b.bankname Bank, t.VourcherNo Number, b.bankname, b.AccountNo accountNo
  FROM transactions t
    INNER JOIN banks b ON b.bankid = t.CrBankID
    LEFT JOIN norrarix n ON n.norrarixid = t.norrarixid
    LEFT JOIN clients c ON c.ClientId = IF(t.clientid <> 0, t.clientid, n.clientid)
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
  WHERE t.CrBankID <> 0 AND t.VourcherNo NOT IN ('', 'NO CHEQUE') AND DATE(t.transDate) BETWEEN pdatefrom AND pdateto
  GROUP BY t.CrBankID, t.VourcherNo, b.bankname, b.AccountNo, fc.currencysymbol
  ORDER BY chequedate, t.VourcherNo;
END //
DELIMITER ;
