DELIMITER //
-- The petty cash payments of the period in one currency (Petty Cash list).
CREATE PROCEDURE selectpettycashtransactions(IN pdatefrom DATE, IN pdateto DATE, IN pCurrencyId INT)
BEGIN
  SELECT t.transactionid pettycashtransid, t.descriptionid chargeid, IFNULL(c.chargename, '') chargeName, IFNULL(c.chargetype, '') chargeType,
    IFNULL(a.accountName, '') accountName, t.expenseamount expenseAmount, NULLIF(t.oceanmasterid, 0) oceanmasterid, t.BillofLading houseBillofLading,
    t.expenseuserid, IFNULL(u.username, '') username, t.transtype, t.account, t.expensedate, t.recipientid employeeid, IFNULL(e.employeename, '') recipientname,
    IFNULL(e.employeelastname, '') RecipientLastName, IFNULL(e.employeemiddlename, '') RecipientMiddleName, NULLIF(t.customerid, 0) pettycashcustomerid,
    t.Description, t.FlagInfo, t.VourcherNo, IFNULL(ci.accountItemName, t.CrAccountName) CrAccountItemName, t.CrAccountType, t.CrAccountName,
    t.carnumber Carnumber, t.Driver, t.CurrencyId, IFNULL(fc.currencysymbol, '') currencySymbol
  FROM pettycashtransactions t
    LEFT JOIN charges c ON c.chargeid = t.descriptionid
    LEFT JOIN accounts a ON a.accountid = t.DrAccountID
    LEFT JOIN users u ON u.userid = t.expenseuserid
    LEFT JOIN employees e ON e.employeeid = t.recipientid
    LEFT JOIN accountitems ci ON ci.accountItemId = t.CrAccountItemID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
  WHERE DATE(t.expensedate) BETWEEN pdatefrom AND pdateto AND t.CurrencyId = pCurrencyId
  ORDER BY t.expensedate, t.transactionid;
END //
DELIMITER ;
