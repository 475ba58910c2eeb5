DELIMITER $$
-- A salary paid (Process Payments) out of the cash or bank item picked. It reaches the books as SALPAY-<employeepayid>
-- (rule in postTransaction): Salaries Payable, where the processed salary put the net pay (ProcessEmployeeSalary),
-- debited; the paying item and its bank credited.
CREATE PROCEDURE addsalarypayment(IN pemployeeid INT, IN psalaryamountpaid DECIMAL(16,2), IN psalarydate DATE, IN pdatepaid DATE, IN pchequeNo VARCHAR(50), IN puserid INT, IN psalaryamountdue DECIMAL(16,2), IN pbankid INT, IN pCrAccountID INT, IN pCrAccountItemID INT, IN pCrAccountType VARCHAR(50), IN pAccountName VARCHAR(150))
BEGIN
  DECLARE vID INT;
  DECLARE vPayAcc, vPayItem INT DEFAULT 0;
  INSERT INTO payrollsalarypayments (employeeid, salarydate, salaryamountdue, salaryamountpaid, salarybalance, datepaid, chequenumber, paymentmode, userid, bankid, CrAccountID, CrAccountItemID, CrAccountType, AccountName)
  VALUES (pemployeeid, psalarydate, IFNULL(psalaryamountdue, 0), IFNULL(psalaryamountpaid, 0), IFNULL(psalaryamountdue, 0) - IFNULL(psalaryamountpaid, 0), pdatepaid, IFNULL(pchequeNo, ''),
    IF(IFNULL(pchequeNo, '') = '', 'CASH', 'CHEQUE'), IFNULL(puserid, 0), IFNULL(pbankid, 0), IFNULL(pCrAccountID, 0), IFNULL(pCrAccountItemID, 0), IFNULL(pCrAccountType, ''), IFNULL(pAccountName, ''));
  SET vID = LAST_INSERT_ID();
  SELECT a.accountid, IFNULL((SELECT MIN(accountItemId) FROM accountitems WHERE accountid = a.accountid), 0) INTO vPayAcc, vPayItem
    FROM accounts a WHERE a.accountName = 'Salaries Payable' ORDER BY a.CurrencyID <> (SELECT CurrencyID FROM accounts WHERE accountid = pCrAccountID), a.accountid LIMIT 1;
  CALL postTransaction(CONCAT('SALPAY-', vID), psalaryamountpaid, pdatepaid,
    CONCAT('SALARY PAYMENT ', (SELECT CONCAT_WS(' ', employeename, employeelastname) FROM employees WHERE employeeid = pemployeeid), ' ', DATE_FORMAT(psalarydate, '%M %Y')),
    vPayAcc, vPayItem, 0, pCrAccountID, pCrAccountItemID, IFNULL(pbankid, 0), (SELECT CurrencyID FROM accounts WHERE accountid = pCrAccountID), puserid, pchequeNo);
  UPDATE payrollpayments SET totalpaid = totalpaid + IFNULL(psalaryamountpaid, 0)
    WHERE employeeid = pemployeeid AND YEAR(salarydate) = YEAR(psalarydate) AND MONTH(salarydate) = MONTH(psalarydate);
  SELECT sp.employeepayid, sp.employeeid, e.employeename, sp.salaryamountpaid, sp.salarybalance, sp.datepaid, sp.chequenumber, sp.paymentmode,
    IFNULL((SELECT SUM(pp.loans) FROM payrollpayments pp WHERE pp.employeeid = sp.employeeid AND YEAR(pp.salarydate) = YEAR(sp.salarydate) AND MONTH(pp.salarydate) = MONTH(sp.salarydate)), 0) loans,
    sp.userid, sp.salaryamountdue
  FROM payrollsalarypayments sp INNER JOIN employees e ON e.employeeid = sp.employeeid
  WHERE sp.employeepayid = vID;
END$$
DELIMITER ;
