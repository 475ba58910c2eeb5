DELIMITER $$
CREATE PROCEDURE PayrollCloseSalaryProcess(IN pAllProcessed TINYINT(1))
BEGIN
  UPDATE payrollprocessnumbers SET AllProcessed = IFNULL(pAllProcessed, 0), Closed = 1 WHERE processNo = (SELECT m FROM (SELECT MAX(processNo) m FROM payrollprocessnumbers) x);
END$$
DELIMITER ;
