DELIMITER $$
CREATE PROCEDURE ProcessEmployeeSalary(IN pSalaryDate DATE, IN puserid INT, IN pemployeeid INT, IN ProcessNo INT, IN ploans DECIMAL(16,2), IN pSalaryAdvance DECIMAL(16,2), IN pDaysAbsent INT)
BEGIN
  DECLARE vBasic, vDaily, vAllow, vAllowTax, vSSF, vSSFEr, vOther, vTaxable, vTax, vGross, vNet, vLeft, vPrev, vBand DECIMAL(16,2) DEFAULT 0;
  DECLARE vTaxOn TINYINT DEFAULT 1;
  DECLARE vUpto DECIMAL(14,2);
  DECLARE vPct DECIMAL(8,4);
  DECLARE vLoanID INT;
  DECLARE done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT salaryupto, incomepercent FROM payrollincometaxrates ORDER BY salaryupto IS NULL, salaryupto;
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
    IF IFNULL(ploans, 0) > 0 THEN
      SELECT MIN(l.loanid) INTO vLoanID FROM payroll_loans l
        WHERE l.employeeid = pemployeeid AND l.loanamount > IFNULL((SELECT SUM(amountpaid) FROM payroll_loanpayments p WHERE p.LoanID = l.loanid), 0);
      INSERT INTO payroll_loanpayments (LoanID, employeeid, amountpaid, paymentmode, userid, datepaid)
      VALUES (IFNULL(vLoanID, 0), pemployeeid, ploans, 'SALARY', IFNULL(puserid, 0), pSalaryDate);
    END IF;
    IF IFNULL(pSalaryAdvance, 0) > 0 THEN
      UPDATE payroll_salaryadvances SET SalaryAdvancepaid = SalaryAdvanceamount
        WHERE employeeid = pemployeeid AND SalaryAdvancepaid < SalaryAdvanceamount;
    END IF;
  END IF;
END$$
DELIMITER ;
