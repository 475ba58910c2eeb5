DELIMITER $$
CREATE PROCEDURE addemployeededuction(IN pemployeeid INT, IN pdeductionid INT, IN pdeductionamount DECIMAL(16,2))
BEGIN
  INSERT INTO payrollemployeedeductions (employeeid, deductionid, deductionamount) VALUES (pemployeeid, pdeductionid, IFNULL(pdeductionamount, 0))
  ON DUPLICATE KEY UPDATE deductionamount = IFNULL(pdeductionamount, 0);
END$$
DELIMITER ;
