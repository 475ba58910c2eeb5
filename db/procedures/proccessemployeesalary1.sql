DELIMITER $$
CREATE PROCEDURE proccessemployeesalary1(IN pSalaryDate DATE, IN puserid INT)
BEGIN
  DECLARE vEmp INT;
  DECLARE vNo INT;
  DECLARE done INT DEFAULT 0;
  DECLARE cur CURSOR FOR SELECT s.employeeid FROM payrollbasicsalary s INNER JOIN employees e ON e.employeeid = s.employeeid WHERE s.active = 1 AND e.status <> 'INACTIVE';
  DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1;
  INSERT INTO payrollprocessnumbers (processdate) VALUES (NOW());
  SET vNo = LAST_INSERT_ID();
  OPEN cur;
  emps: LOOP
    FETCH cur INTO vEmp;
    IF done = 1 THEN LEAVE emps; END IF;
    CALL ProcessEmployeeSalary(pSalaryDate, puserid, vEmp, vNo, 0, 0, 0);
    SET done = 0;
  END LOOP;
  CLOSE cur;
END$$
DELIMITER ;
