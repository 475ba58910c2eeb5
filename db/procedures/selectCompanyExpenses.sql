DELIMITER //
-- The expenses paid in the period (General/Transport Expenses and Cheque Payments), narrowed by client, currency, charge
-- and bill of lading when they are given (0 or '' for all).
CREATE PROCEDURE selectCompanyExpenses(IN pdatefrom DATE, IN pdateto DATE, IN pClientId INT, IN pCurrencyId INT, IN pChargeId INT, IN pBLNo VARCHAR(100))
BEGIN
  SELECT x.expensestransid, x.customerid clientid, IFNULL(c.clientname, '') clientname, x.houseid NorraRixId, '' ContainerMix, 0 Quantity, x.ContainerNumber containers,
    '' destination, IFNULL(d.employeename, '') Driver, x.carnumber, x.vendortype, IFNULL(b.bankname, '') bankname, x.BillofLading housebilloflading, x.BankID bankID,
    x.chequenumber Number, x.DescribeExpense, x.Paymode paymode, x.DrAccountName accountname, x.expenseamount, IFNULL(ch.chargename, '') chargename,
    IFNULL(fc.currencysymbol, '') currencysymbol, x.oceanmasterid, x.CrAccountName account, IFNULL(u.username, '') username, IFNULL(e.employeemiddlename, '') employeeMiddleName,
    TRIM(CONCAT(IFNULL(e.employeename, ''), ' ', IFNULL(e.employeelastname, ''))) recipientname, x.VourcherNo, x.expensedate, x.TransNo transNo, '' ContainerSize
  FROM expensestransactions x
    LEFT JOIN clients c ON c.ClientId = x.customerid
    LEFT JOIN employees d ON d.employeeid = x.employeeid
    LEFT JOIN employees e ON e.employeeid = x.recipientid
    LEFT JOIN banks b ON b.bankid = x.BankID
    LEFT JOIN charges ch ON ch.chargeid = x.chargeid
    LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = x.CurrencyId
    LEFT JOIN users u ON u.userid = x.expenseuserid
  WHERE DATE(x.expensedate) BETWEEN pdatefrom AND pdateto AND (IFNULL(pClientId, 0) = 0 OR x.customerid = pClientId)
    AND (IFNULL(pCurrencyId, 0) = 0 OR x.CurrencyId = pCurrencyId) AND (IFNULL(pChargeId, 0) = 0 OR x.chargeid = pChargeId)
    AND (IFNULL(pBLNo, '') = '' OR x.BillofLading = pBLNo)
  ORDER BY x.expensedate, x.expensestransid;
END //
DELIMITER ;
