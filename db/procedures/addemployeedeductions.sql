DELIMITER $$
CREATE PROCEDURE addemployeedeductions(IN pemployeeid INT, IN pdeductionid INT, IN pdeductionamount DECIMAL(16,2), IN pvariation VARCHAR(20))
BEGIN
  INSERT INTO payrollemployeedeductions (employeeid, deductionid, deductionamount, variation) VALUES (pemployeeid, pdeductionid, IFNULL(pdeductionamount, 0), IFNULL(pvariation, ''))
  ON DUPLICATE KEY UPDATE deductionamount = IFNULL(pdeductionamount, 0), variation = IFNULL(pvariation, '');
END$$
DELIMITER ;
