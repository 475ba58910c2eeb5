DELIMITER //
CREATE PROCEDURE selectallemployeecontributions()
BEGIN
  SELECT ec.employeeid, e.employeename, IFNULL(d.deptname, '') deptname, e.employeelastname employeeLastName, e.employeemiddlename employeeMiddleName,
    ec.contributionid contribution_type_id, IFNULL(t.Contribution_Type_Name, '') contribution_type_name, IFNULL(t.SSF, 0) ssf,
    ec.EmployeeAmount Contribution_Type_Amount, ec.variation Contribution_Type_variation, ec.EmployerAmount contribution_type_Amount_By_Employer
  FROM payrollemployeecontributions ec
    INNER JOIN employees e ON e.employeeid = ec.employeeid
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN pay_contribution_type t ON t.Contribution_Type_ID = ec.contributionid
  ORDER BY e.employeename, contribution_type_name;
END //
DELIMITER ;
