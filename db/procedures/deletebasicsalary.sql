DELIMITER //
CREATE PROCEDURE deletebasicsalary(IN pemployeeid INT)
BEGIN
  DELETE FROM payrollbasicsalary WHERE employeeid = pemployeeid;
END //
DELIMITER ;
