DELIMITER //
-- P.Cash Credit Trans.: the petty cash paid out (credited to petty cash, account 'cr') in the period, one row a payment,
-- as the petty cash book lists a day's (selectpettycashBook).
CREATE PROCEDURE selectpettycashBookByDate(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT t.transactionid pettycashtransid, t.expensedate, IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')) expensesdescription, t.transtype, IFNULL(u.fullname, '') fullname,
    t.expenseamount, IF(t.Description = '', IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')), t.Description) Description, IFNULL(e.employeename, '') employeeName,
    IFNULL(om.BillOfLading, '') HouseBillofLading, IFNULL(c.clientname, '') ClientName, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM pettycashtransactions t
    LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
    LEFT JOIN users u ON u.userid = t.expenseuserid
    LEFT JOIN employees e ON e.employeeid = t.recipientid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = t.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = t.customerid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
  WHERE DATE(t.expensedate) BETWEEN pdatefrom AND pdateto AND t.account = 'cr'
  ORDER BY t.expensedate, t.transactionid;
END //
DELIMITER ;
