DELIMITER $$
CREATE PROCEDURE payrollrptSSF2ndTier(IN psalarydate DATE)
BEGIN
  SELECT pp.grosspay, pp.ssfdeduction employeessf, pp.employerssf, e.employeename, CAST(e.employeeid AS CHAR) employeeid, pp.salarydate, pp.basicsalary,
    IFNULL(s.ssfno, '') ssfno, e.employeeLastName, e.employeeMiddleName, pp.basicsalary * IFNULL(t.tierPercent, 0) / 100 ssfTier, e.StaffNo,
    IFNULL(sp.socialsecuritypercent, 0) ssfpercent1, IFNULL(sp.employerpercent, 0) ssfpercent2, IFNULL(s.TierNo, '') TierNo, IFNULL(t.tierName, '') TierName
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    LEFT JOIN payrollbasicsalary s ON s.employeeid = e.employeeid
    LEFT JOIN payrollsstierss t ON t.tierID = (SELECT MAX(tierID) FROM payrollsstierss)
    LEFT JOIN payrollsocialsecuritypercent sp ON sp.id = (SELECT MAX(id) FROM payrollsocialsecuritypercent)
  WHERE YEAR(pp.salarydate) = YEAR(psalarydate) AND MONTH(pp.salarydate) = MONTH(psalarydate)
  ORDER BY e.employeename;
END$$
DELIMITER ;
