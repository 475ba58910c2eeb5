DELIMITER //
-- Who prepares (pEmpD1) and who approves (pEmpD2) the payroll of the month of pdate.
CREATE PROCEDURE AddPayrollSignatories(IN pdate DATE, IN pEmpD1 INT, IN pEmpD2 INT)
BEGIN
  INSERT INTO payrollsignatories (SignatoryDate, EmployeeID1, EmployeeID2) VALUES (pdate, pEmpD1, pEmpD2)
  ON DUPLICATE KEY UPDATE EmployeeID1 = pEmpD1, EmployeeID2 = pEmpD2;
END //
DELIMITER ;
