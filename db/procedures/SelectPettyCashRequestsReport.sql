DELIMITER //
-- Petty Cash Requests report: the expense requests made in the period (Expense Request), one row a request, with who
-- asked (fullName), for whom, the shipment or truck it is for, and its amount in its currency (the local one where the
-- request was saved without one).
CREATE PROCEDURE SelectPettyCashRequestsReport(IN pdatefrom DATE, IN pdateto DATE)
BEGIN
  SELECT r.expenseamount, IFNULL(u.fullname, '') fullName, r.ContainerNumber, IFNULL(CONCAT_WS(' ', dr.employeename, dr.employeelastname), '') Driver,
    IFNULL(tc.clientname, '') TransClient, IFNULL(td.transportdestination, '') destination, r.carnumber, IFNULL(e.employeeLastName, '') employeeLastName,
    IFNULL(e.employeeMiddleName, '') EmployeeMiddleName, IFNULL(e.employeename, '') employeename, IFNULL(n.HouseBillOfLading, r.BillofLading) BLBillofLading,
    IFNULL(c.clientname, '') BLClient, r.Description, IFNULL(ch.chargename, '') chargename, r.expensedate, IFNULL(a.accountName, '') accountName,
    IFNULL(fc.currencysymbol, (SELECT currencyname FROM currency LIMIT 1)) CurrencySymbol
  FROM pettycashrequests r
    LEFT JOIN users u ON u.userid = r.expenseuserid
    LEFT JOIN employees e ON e.employeeid = r.recipientid
    LEFT JOIN employees dr ON dr.employeeid = r.employeeid
    LEFT JOIN clients tc ON tc.ClientId = r.TransCustomerid
    LEFT JOIN transportdestination td ON td.transportdestinationID = r.destinationid
    LEFT JOIN norrarix n ON n.norrarixid = r.norrarixid AND r.norrarixid <> 0
    LEFT JOIN clients c ON c.ClientId = IFNULL(n.clientid, r.customerid)
    LEFT JOIN charges ch ON ch.chargeid = r.descriptionid
    LEFT JOIN accounts a ON a.accountid = ch.accountID
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = r.CurrencyId
  WHERE DATE(r.expensedate) BETWEEN pdatefrom AND pdateto
  ORDER BY r.expensedate, r.pettycashRequestid;
END //
DELIMITER ;
