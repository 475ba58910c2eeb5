DELIMITER $$
CREATE PROCEDURE selectSignatoryManager2(IN pdate DATE)
BEGIN
  SELECT e.employeename, e.employeeLastName, e.employeeMiddleName, e.employeetitle
  FROM payrollsignatories s INNER JOIN employees e ON e.employeeid = s.EmployeeID2
  WHERE s.SignatoryDate = (SELECT MAX(SignatoryDate) FROM payrollsignatories WHERE SignatoryDate <= pdate);
END$$
DELIMITER ;
