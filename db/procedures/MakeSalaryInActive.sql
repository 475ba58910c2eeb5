DELIMITER $$
CREATE PROCEDURE MakeSalaryInActive(IN pemployeeid INT, IN pactive TINYINT(1))
BEGIN
  UPDATE payrollbasicsalary SET active = IFNULL(pactive, 0) WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
