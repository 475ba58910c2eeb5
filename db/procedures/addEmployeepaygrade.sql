DELIMITER $$
CREATE PROCEDURE addEmployeepaygrade(IN pemployeeid INT, IN ppaygradeID INT)
BEGIN
  UPDATE employees SET paygradeid = ppaygradeID WHERE employeeid = pemployeeid;
  UPDATE payrollbasicsalary SET PaygradeID = ppaygradeID WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
