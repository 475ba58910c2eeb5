DELIMITER $$
CREATE PROCEDURE deleteemployeededuction(IN pemployeeid INT, IN pdeductionid INT)
BEGIN
  DELETE FROM payrollemployeedeductions WHERE employeeid = pemployeeid AND deductionid = pdeductionid;
END$$
DELIMITER ;
