DELIMITER $$
CREATE PROCEDURE selectpayrollbasicsalarybyempid(IN pemployeeid INT)
BEGIN
  SELECT s.employeeid, e.employeename, s.basicsalary, s.ssfno, s.accountno
  FROM payrollbasicsalary s INNER JOIN employees e ON e.employeeid = s.employeeid WHERE s.employeeid = pemployeeid;
END$$
DELIMITER ;
