DELIMITER $$
CREATE PROCEDURE selectemployeecontributions(IN pemployeeid INT)
BEGIN
  SELECT ec.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, e.employeeLastName, e.employeeMiddleName, ec.contributionid contribution_type_id,
    IFNULL(c.Contribution_Type_Name, '') contribution_type_name, IFNULL(c.SSF, 0) ssf, ec.EmployeeAmount Contribution_Type_Amount, ec.variation Contribution_Type_variation,
    ec.EmployerAmount contribution_type_Amount_By_Employer
  FROM payrollemployeecontributions ec INNER JOIN employees e ON e.employeeid = ec.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid LEFT JOIN pay_contribution_type c ON c.Contribution_Type_ID = ec.contributionid
  WHERE ec.employeeid = pemployeeid ORDER BY c.Contribution_Type_Name;
END$$
DELIMITER ;
