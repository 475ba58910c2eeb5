DELIMITER //
-- The expenses paid on a house BL (expensestransactions), as selectExpensesTransactions lists them, with the master's containers.
CREATE PROCEDURE selectBLExpensetransactions(IN pHouseId INT)
BEGIN
  SELECT x.expensestransid, x.chargeid, IFNULL(c.chargename, '') chargename, IFNULL(c.chargetype, '') chargeType, x.DrAccountID accountID, x.DrAccountName accountName,
    x.expenseamount, x.expenseuserid, IFNULL(u.username, '') username, x.TransNo, x.expensedate, x.recipientid employeeid,
    IFNULL(e.employeename, '') recipientname, IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.employeemiddlename, '') employeeMiddleName,
    x.BillofLading housebilloflading, x.BankID Bankid, IFNULL(b.bankname, '') Bankname, x.Paymode, x.chequenumber Number, x.DescribeExpense, x.VourcherNo,
    x.CurrencyId, IFNULL(fc.currencysymbol, '') currencySymbol, x.oceanmasterid, IFNULL(om.ContainerNumber, '') Containers, x.carnumber Carnumber,
    IFNULL(d.employeename, '') Driver, x.CrAccountName CrAccountItemName, x.CrAccountType, x.CrAccountName
  FROM expensestransactions x
    LEFT JOIN charges c ON c.chargeid = x.chargeid
    LEFT JOIN users u ON u.userid = x.expenseuserid
    LEFT JOIN employees e ON e.employeeid = x.recipientid
    LEFT JOIN employees d ON d.employeeid = x.employeeid
    LEFT JOIN banks b ON b.bankid = x.BankID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = x.CurrencyId
    LEFT JOIN oceanmasters om ON om.oceanmasterid = x.oceanmasterid
  WHERE x.houseid = pHouseId
  ORDER BY x.expensedate;
END //
DELIMITER ;
