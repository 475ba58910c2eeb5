DELIMITER $$
CREATE PROCEDURE selectEmployeeContributionBalance(IN pemployeeid INT, IN pcontributionTypeID INT)
BEGIN
  SELECT IFNULL(SUM(IF(ec.variation = 'PERCENTAGE', pp.basicsalary * ec.EmployeeAmount / 100, ec.EmployeeAmount)), 0) totalContribution
  FROM payrollpayments pp INNER JOIN payrollemployeecontributions ec ON ec.employeeid = pp.employeeid AND ec.contributionid = pcontributionTypeID
  WHERE pp.employeeid = pemployeeid;
END$$
DELIMITER ;
