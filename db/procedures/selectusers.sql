DELIMITER //
CREATE PROCEDURE selectusers()
BEGIN
  SELECT u.userid, u.fullname, u.username, u.password, u.usergroup,
    IFNULL(e.employeeid, 0) employeeid, IFNULL(e.employeename, '') employeeName,
    IFNULL(e.employeelastname, '') employeeLastName, IFNULL(e.employeemiddlename, '') employeeMiddleName, IFNULL(d.deptname, '') deptname,
    u.Consolidation, u.Import, u.Export, u.Freight, u.Transport, u.Warehousing, u.Hr, u.Approver, u.Authorizer, u.Accounts, u.Operations, u.Payroll, u.PettyCash, u.Admin, u.AccountingApprover, u.AccountingAuthorizer, u.DeptHead, u.Marketing, u.GM, u.MD, u.AsstDeptHead, u.Stevedore, u.ContainerDeposits, u.RFB, u.Document, u.BLEntry, u.Documentation, u.Declaration, u.ThirdPartyTransport, u.HRAuthorizer, u.PurchaseOrder, u.POApprover, u.FinanceMgtRpt, u.AuditTrail, u.HRLimited, u.DeleteBL, u.AddUser, u.AccountsReceivable, u.AccountsPayable, u.ChartOfAccounts, u.Estimates
  FROM users u
    LEFT JOIN employees e ON e.employeeid = u.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  ORDER BY u.fullname;
END //
DELIMITER ;
