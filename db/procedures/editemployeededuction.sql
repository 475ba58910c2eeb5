DELIMITER $$
CREATE PROCEDURE editemployeededuction(IN pemployeeid INT, IN pdeductionid INT, IN pdeductionamount DECIMAL(16,2), IN pvariation VARCHAR(20))
BEGIN
  UPDATE payrollemployeedeductions SET deductionamount = IFNULL(pdeductionamount, 0), variation = IFNULL(pvariation, variation) WHERE employeeid = pemployeeid AND deductionid = pdeductionid;
END$$
DELIMITER ;
