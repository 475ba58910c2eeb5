DELIMITER //
CREATE PROCEDURE selectpettycashBook(IN pdate DATE)
BEGIN
  SELECT t.transactionid pettycashtransid, t.expensedate, IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')) expensesdescription, t.transtype, IFNULL(u.fullname, '') fullname,
    t.expenseamount, IF(t.Description = '', IFNULL(ch.chargename, IFNULL(d.expensesdescription, '')), t.Description) Description, IFNULL(re.employeename, IFNULL(e.employeename, '')) employeeName, IFNULL(om.BillOfLading, '') HouseBillofLading,
    IFNULL(c.clientname, '') ClientName, IFNULL(fc.currencysymbol, '') CurrencySymbol
  FROM pettycashtransactions t
    LEFT JOIN charges ch ON ch.chargeid = t.descriptionid
    LEFT JOIN pettycashexpensesdescriptions d ON d.expensesdescriptionId = t.descriptionid
    LEFT JOIN users u ON u.userid = t.expenseuserid
    LEFT JOIN users ru ON ru.userid = t.recipientid
    LEFT JOIN employees e ON e.employeeid = ru.employeeid
    LEFT JOIN employees re ON re.employeeid = t.recipientid
    LEFT JOIN oceanmasters om ON om.oceanmasterid = t.oceanmasterid
    LEFT JOIN clients c ON c.ClientId = t.customerid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = t.CurrencyId
  WHERE DATE(t.expensedate) = pdate
  ORDER BY t.expensedate;
END //
DELIMITER ;
