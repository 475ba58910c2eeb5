DELIMITER $$
-- A month's salary of one employee (Process Salaries). It reaches the books as SAL-<salaryid> (rule in postTransaction),
-- in the default currency, on the salary date; every part of the gross pay is debited to the chart's Salaries account
-- (expense) and credited to where it goes:
--   * the net pay to Salaries Payable (liability), settled when Process Payments pays it (addsalarypayment);
--   * the income tax to Income Tax Payable (liability);
--   * each contribution's employee share to the liability account its type names (Payroll Options > Deductions), and
--     the SSF employer share is debited to the type's expense item and credited to the same liability;
--   * the loan recovered through pay to the item the loan was paid out to (its LOAN- entry: Staff Loans), the salary
--     advance recovered to the item of its ADV- entry (Salary Advance);
--   * other deductions (no account of their own) to Salaries Payable.
-- The accounts are found by name, the default currency's first; RollBackSalaryProcessed takes the entry back.
CREATE PROCEDURE ProcessEmployeeSalary(IN pSalaryDate DATE, IN puserid INT, IN pemployeeid INT, IN ProcessNo INT, IN ploans DECIMAL(16,2), IN pSalaryAdvance DECIMAL(16,2), IN pDaysAbsent INT)
BEGIN
  DECLARE vBasic, vDaily, vAllow, vAllowTax, vSSF, vSSFEr, vOther, vTaxable, vTax, vGross, vNet, vLeft, vPrev, vBand DECIMAL(16,2) DEFAULT 0;
  DECLARE vTaxOn TINYINT DEFAULT 1;
  DECLARE vUpto DECIMAL(14,2);
  DECLARE vPct DECIMAL(8,4);
  DECLARE vLoanID INT;
  DECLARE done INT DEFAULT 0;
  DECLARE vKey, vMonth VARCHAR(50);
  DECLARE vName, vCName VARCHAR(300);
  DECLARE vCur, vSalAcc, vSalItem, vPayAcc, vPayItem, vTaxAcc, vTaxItem, vCrAcc, vDrAcc, vDrItem, vAdvID INT DEFAULT 0;
  DECLARE vEe, vEr, vLeftOver DECIMAL(16,2) DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT salaryupto, incomepercent FROM payrollincometaxrates ORDER BY salaryupto IS NULL, salaryupto;
  DECLARE ccur CURSOR FOR SELECT IFNULL(c.Contribution_Type_Name, ''), IF(ec.variation = 'PERCENTAGE', vBasic * ec.EmployeeAmount / 100, ec.EmployeeAmount),
      IF(c.SSF = 1, IF(ec.variation = 'PERCENTAGE', vBasic * ec.EmployerAmount / 100, ec.EmployerAmount), 0), IFNULL(c.CrAccountID, 0), IFNULL(c.DrAccountID, 0), IFNULL(c.DrAccountItemID, 0)
    FROM payrollemployeecontributions ec LEFT JOIN pay_contribution_type c ON c.Contribution_Type_ID = ec.contributionid WHERE ec.employeeid = pemployeeid;
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;

  IF NOT EXISTS (SELECT 1 FROM payrollpayments WHERE employeeid = pemployeeid AND YEAR(salarydate) = YEAR(pSalaryDate) AND MONTH(salarydate) = MONTH(pSalaryDate)) THEN
    SELECT basicsalary, IF(DailyRate > 0, DailyRate, basicsalary / DAY(LAST_DAY(pSalaryDate))), incometax INTO vBasic, vDaily, vTaxOn
      FROM payrollbasicsalary WHERE employeeid = pemployeeid;
    SET done = 0;
    SET vBasic = GREATEST(vBasic - IFNULL(pDaysAbsent, 0) * vDaily, 0);
    SELECT IFNULL(SUM(ea.allowanceamount), 0), IFNULL(SUM(IF(a.taxable = 1, ea.allowanceamount, 0)), 0) INTO vAllow, vAllowTax
      FROM payrollemployeeallowances ea LEFT JOIN payrollallowances a ON a.allowanceid = ea.allowanceid
      WHERE ea.employeeid = pemployeeid AND ea.allowancestatus = 'ACTIVE';
    SELECT IFNULL(SUM(IF(c.SSF = 1, IF(ec.variation = 'PERCENTAGE', vBasic * ec.EmployeeAmount / 100, ec.EmployeeAmount), 0)), 0),
           IFNULL(SUM(IF(c.SSF = 1, IF(ec.variation = 'PERCENTAGE', vBasic * ec.EmployerAmount / 100, ec.EmployerAmount), 0)), 0),
           IFNULL(SUM(IF(IFNULL(c.SSF, 0) = 0, IF(ec.variation = 'PERCENTAGE', vBasic * ec.EmployeeAmount / 100, ec.EmployeeAmount), 0)), 0)
      INTO vSSF, vSSFEr, vOther
      FROM payrollemployeecontributions ec LEFT JOIN pay_contribution_type c ON c.Contribution_Type_ID = ec.contributionid
      WHERE ec.employeeid = pemployeeid;
    SET done = 0;
    SELECT vOther + IFNULL(SUM(IF(variation = 'PERCENTAGE', vBasic * deductionamount / 100, deductionamount)), 0) INTO vOther
      FROM payrollemployeedeductions WHERE employeeid = pemployeeid;
    SET vGross = vBasic + vAllow;
    SET vTaxable = GREATEST(vBasic + vAllowTax - vSSF, 0);
    IF vTaxOn = 1 THEN
      SET vLeft = vTaxable;
      OPEN cur;
      bands: LOOP
        FETCH cur INTO vUpto, vPct;
        IF done = 1 OR vLeft <= 0 THEN LEAVE bands; END IF;
        SET vBand = IF(vUpto IS NULL, vLeft, LEAST(vLeft, GREATEST(vUpto - vPrev, 0)));
        SET vTax = vTax + vBand * vPct / 100;
        SET vLeft = vLeft - vBand;
        SET vPrev = IFNULL(vUpto, vPrev);
      END LOOP;
      CLOSE cur;
    END IF;
    SET vNet = vGross - vSSF - vOther - vTax - IFNULL(ploans, 0) - IFNULL(pSalaryAdvance, 0);
    INSERT INTO payrollpayments (employeeid, salarydate, ProcessNo, grosspay, taxableincome, incometax, loans, SalaryAdvance, ssfdeduction, netpay, DaysAbsent, userid,
      basicsalary, totalallowance, totalallowanceTax, totalcontribution, employerssf)
    VALUES (pemployeeid, pSalaryDate, IFNULL(ProcessNo, 0), vGross, vTaxable, vTax, IFNULL(ploans, 0), IFNULL(pSalaryAdvance, 0), vSSF, vNet, IFNULL(pDaysAbsent, 0), IFNULL(puserid, 0),
      vBasic, vAllow, vAllowTax, vSSF + vOther, vSSFEr);
    SET vKey = CONCAT('SAL-', LAST_INSERT_ID()), vMonth = DATE_FORMAT(pSalaryDate, '%M %Y');
    SELECT CONCAT_WS(' ', employeename, employeelastname) INTO vName FROM employees WHERE employeeid = pemployeeid;
    SELECT currencyid INTO vCur FROM currency ORDER BY currencyid LIMIT 1;
    SELECT a.accountid, IFNULL((SELECT MIN(accountItemId) FROM accountitems WHERE accountid = a.accountid), 0) INTO vSalAcc, vSalItem
      FROM accounts a WHERE a.accountName = 'Salaries' ORDER BY a.CurrencyID <> vCur, a.accountid LIMIT 1;
    SELECT a.accountid, IFNULL((SELECT MIN(accountItemId) FROM accountitems WHERE accountid = a.accountid), 0) INTO vPayAcc, vPayItem
      FROM accounts a WHERE a.accountName = 'Salaries Payable' ORDER BY a.CurrencyID <> vCur, a.accountid LIMIT 1;
    SELECT a.accountid, IFNULL((SELECT MIN(accountItemId) FROM accountitems WHERE accountid = a.accountid), 0) INTO vTaxAcc, vTaxItem
      FROM accounts a WHERE a.accountName = 'Income Tax Payable' ORDER BY a.CurrencyID <> vCur, a.accountid LIMIT 1;
    SET done = 0;
    CALL postTransaction(vKey, vNet, pSalaryDate, CONCAT('NET PAY ', vName, ' ', vMonth), vSalAcc, vSalItem, 0, vPayAcc, vPayItem, 0, vCur, puserid, '');
    CALL postTransaction(vKey, vTax, pSalaryDate, CONCAT('INCOME TAX ', vName, ' ', vMonth), vSalAcc, vSalItem, 0, vTaxAcc, vTaxItem, 0, vCur, puserid, '');
    SET vLeftOver = vSSF + vOther;
    OPEN ccur;
    contributions: LOOP
      SET done = 0;
      FETCH ccur INTO vCName, vEe, vEr, vCrAcc, vDrAcc, vDrItem;
      IF done = 1 THEN LEAVE contributions; END IF;
      CALL postTransaction(vKey, vEe, pSalaryDate, CONCAT(vCName, ' ', vName, ' ', vMonth), vSalAcc, vSalItem, 0, vCrAcc, 0, 0, vCur, puserid, '');
      CALL postTransaction(vKey, vEr, pSalaryDate, CONCAT(vCName, ' EMPLOYER ', vName, ' ', vMonth), vDrAcc, vDrItem, 0, vCrAcc, 0, 0, vCur, puserid, '');
      SET vLeftOver = vLeftOver - vEe;
    END LOOP;
    CLOSE ccur;
    CALL postTransaction(vKey, vLeftOver, pSalaryDate, CONCAT('SALARY DEDUCTIONS ', vName, ' ', vMonth), vSalAcc, vSalItem, 0, vPayAcc, vPayItem, 0, vCur, puserid, '');
    IF IFNULL(ploans, 0) > 0 THEN
      SELECT MIN(l.loanid) INTO vLoanID FROM payroll_loans l
        WHERE l.employeeid = pemployeeid AND l.loanamount > IFNULL((SELECT SUM(amountpaid) FROM payroll_loanpayments p WHERE p.LoanID = l.loanid), 0);
      INSERT INTO payroll_loanpayments (LoanID, employeeid, amountpaid, paymentmode, userid, datepaid)
      VALUES (IFNULL(vLoanID, 0), pemployeeid, ploans, 'SALARY', IFNULL(puserid, 0), pSalaryDate);
      SET done = 0;
      SELECT t.DrAccountID, t.DrAccountItemID INTO vDrAcc, vDrItem FROM transactions t WHERE t.EntryKey = CONCAT('LOAN-', vLoanID) ORDER BY t.transactionID LIMIT 1;
      CALL postTransaction(vKey, ploans, pSalaryDate, CONCAT('STAFF LOAN RECOVERED ', vName, ' ', vMonth), vSalAcc, vSalItem, 0,
        IF(done = 1, IFNULL((SELECT MIN(accountid) FROM accounts WHERE accountName = 'Staff Loans'), 0), vDrAcc), IF(done = 1, 0, vDrItem), 0, vCur, puserid, '');
      SET done = 0;
    END IF;
    IF IFNULL(pSalaryAdvance, 0) > 0 THEN
      SELECT MIN(SalaryAdvanceid) INTO vAdvID FROM payroll_salaryadvances WHERE employeeid = pemployeeid AND SalaryAdvancepaid < SalaryAdvanceamount;
      SET done = 0;
      SELECT t.DrAccountID, t.DrAccountItemID INTO vDrAcc, vDrItem FROM transactions t WHERE t.EntryKey = CONCAT('ADV-', vAdvID) ORDER BY t.transactionID LIMIT 1;
      CALL postTransaction(vKey, pSalaryAdvance, pSalaryDate, CONCAT('SALARY ADVANCE RECOVERED ', vName, ' ', vMonth), vSalAcc, vSalItem, 0,
        IF(done = 1, IFNULL((SELECT MIN(accountid) FROM accounts WHERE accountName = 'Salary Advance'), 0), vDrAcc), IF(done = 1, 0, vDrItem), 0, vCur, puserid, '');
      SET done = 0;
      UPDATE payroll_salaryadvances SET SalaryAdvancepaid = SalaryAdvanceamount
        WHERE employeeid = pemployeeid AND SalaryAdvancepaid < SalaryAdvanceamount;
    END IF;
  END IF;
END$$
DELIMITER ;
