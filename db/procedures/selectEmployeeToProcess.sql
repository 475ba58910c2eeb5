DELIMITER //
-- Employees whose salary of the month of pSalaryDate is not processed yet. Days: the days absent, which the list starts
-- at 0 and the user types (the processing takes a day's pay off for each).
CREATE PROCEDURE selectEmployeeToProcess(IN pSalaryDate DATE)
BEGIN
  SELECT e.employeeid, e.employeename, e.employeeLastName, e.employeeMiddleName, e.employeetitle, e.deptid, IFNULL(d.deptname, '') deptname,
    e.locationid, IFNULL(l.locationname, '') locationname, e.StaffNo,
    (SELECT MAX(pp.salarydate) FROM payrollpayments pp WHERE pp.employeeid = e.employeeid) salarydate, 0 Days
  FROM employees e
    INNER JOIN payrollbasicsalary s ON s.employeeid = e.employeeid AND s.active = 1
    LEFT JOIN payrolldepts d ON d.deptid = e.deptid
    LEFT JOIN payrolllocations l ON l.locationid = e.locationid
  WHERE e.status <> 'INACTIVE'
    AND NOT EXISTS (SELECT 1 FROM payrollpayments pp WHERE pp.employeeid = e.employeeid
                    AND YEAR(pp.salarydate) = YEAR(pSalaryDate) AND MONTH(pp.salarydate) = MONTH(pSalaryDate))
  ORDER BY e.employeename;
END //
DELIMITER ;
