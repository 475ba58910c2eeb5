DELIMITER //
CREATE PROCEDURE editdeduction(IN pdeductionid INT, IN pdeductionname VARCHAR(150), IN pcummulative TINYINT)
BEGIN
  UPDATE payrolldeductions SET deductionname = pdeductionname, cummulative = pcummulative WHERE deductionid = pdeductionid;
END
 //
DELIMITER ;
