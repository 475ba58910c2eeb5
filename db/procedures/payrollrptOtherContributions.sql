DELIMITER $$
CREATE PROCEDURE payrollrptOtherContributions(IN pdate1 DATE, IN pdate2 DATE)
BEGIN
  SELECT CAST(e.employeeid AS CHAR) employeeid, ec.variation Contribution_Type_Variation, e.StaffNo, e.employeetitle employeeposition, e.employeename, e.employeeMiddleName,
    e.employeeLastName, IFNULL(d.deptname, '') deptname, ec.EmployerAmount employerPercent,
    IF(ec.variation = 'PERCENTAGE', pp.basicsalary * ec.EmployerAmount / 100, ec.EmployerAmount) contributionEmployerAmount, ec.EmployeeAmount emplyeePercent,
    IF(ec.variation = 'PERCENTAGE', pp.basicsalary * ec.EmployeeAmount / 100, ec.EmployeeAmount) contributionamount, pp.salarydate contributiondate, pp.basicsalary BasicSalary,
    c.Contribution_Type_Name
  FROM payrollpayments pp
    INNER JOIN employees e ON e.employeeid = pp.employeeid
    INNER JOIN payrollemployeecontributions ec ON ec.employeeid = pp.employeeid
    INNER JOIN pay_contribution_type c ON c.Contribution_Type_ID = ec.contributionid AND c.SSF = 0
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
  WHERE pp.salarydate BETWEEN pdate1 AND pdate2
  ORDER BY c.Contribution_Type_Name, e.employeename;
END$$
DELIMITER ;
