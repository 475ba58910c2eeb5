DELIMITER //
CREATE PROCEDURE adddeduction(IN pdeductionname VARCHAR(150), IN pcummulative TINYINT)
BEGIN
  INSERT INTO payrolldeductions (deductionname, cummulative) VALUES (pdeductionname, pcummulative);
END
 //
DELIMITER ;
