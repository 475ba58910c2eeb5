DELIMITER //
CREATE PROCEDURE addemployeecontributions(IN pemployeeid INT, IN pcontributionid INT, IN pEmployeeAmount DECIMAL(16,2), IN pvariation VARCHAR(20), IN pEmployerAmount DECIMAL(16,2))
BEGIN
  INSERT INTO payrollemployeecontributions (employeeid, contributionid, EmployeeAmount, variation, EmployerAmount)
  VALUES (pemployeeid, pcontributionid, pEmployeeAmount, IFNULL(pvariation, ''), pEmployerAmount);
END //
DELIMITER ;
