CREATE VIEW vwfixedassets AS
SELECT f.*, IFNULL(t.assettypename, '') assetTypeName, IFNULL(fc.currencysymbol, '') currencysymbol, IFNULL(fc.exchangerate, 1) exchangerate,
  IFNULL(d.deptname, '') departmentName, IFNULL(l.locationname, '') LocationName, IFNULL(e.employeename, '') AllotedToName,
  IFNULL(e.employeelastname, '') AllotedToLastName, IFNULL(e.employeemiddlename, '') AllotedToMiddleName,
  IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.employeemiddlename, '') EmployeeMiddleName, IFNULL(s.Suppliername, '') VendorName,
  IFNULL(ca.accountName, '') CostAccountName, IFNULL(ca.accountType, '') CostAccountType, IFNULL(cai.accountItemName, '') CostAccountItemName,
  IFNULL(cr.accountName, '') CrAccountName, IFNULL(cr.accountType, '') CrAccountType, IFNULL(cri.accountItemName, '') CrAccountItemName,
  IFNULL(da.accountName, '') DeprAccountName, IFNULL(da.accountType, '') DeprAccountType, IFNULL(dai.accountItemName, '') DeprAccountItemName,
  IFNULL(xa.accountName, '') ExpenseAccountName, IFNULL(xa.accountType, '') ExpenseAccountType,
  IFNULL(sa.accountName, '') SaleAccountName, IFNULL(sa.accountType, '') SaleAccountType
FROM fixedassets f
  LEFT JOIN fixedassettypes t ON t.assettypeid = f.assetTypeID
  LEFT JOIN freightcurrencies fc ON fc.freightcurrencyid = f.CurrencyId
  LEFT JOIN payrolldepts d ON d.deptid = f.deptID
  LEFT JOIN payrolllocations l ON l.locationid = f.LocationID
  LEFT JOIN employees e ON e.employeeid = f.AllottedToID
  LEFT JOIN suppliers s ON s.SupplierId = f.VendorID
  LEFT JOIN accounts ca ON ca.accountid = f.CostAccountID
  LEFT JOIN accountitems cai ON cai.accountItemId = f.CostAccountItemID
  LEFT JOIN accounts cr ON cr.accountid = f.CrAccountID
  LEFT JOIN accountitems cri ON cri.accountItemId = f.CrAccountItemID
  LEFT JOIN accounts da ON da.accountid = f.DeprAccountID
  LEFT JOIN accountitems dai ON dai.accountItemId = f.DeprAccountItemID
  LEFT JOIN accounts xa ON xa.accountid = f.ExpenseAccountID
  LEFT JOIN accounts sa ON sa.accountid = f.SaleAccountID;
