DELIMITER $$
CREATE PROCEDURE addbasicsalaryEmp(IN pemployeeid INT, IN pbasicsalary DECIMAL(16,2), IN pssfno VARCHAR(50), IN paccountno VARCHAR(50), IN pbankid INT, IN pbranchid INT)
BEGIN
  INSERT INTO payrollbasicsalary (employeeid, basicsalary, ssfno, accountno, bankid, branchid)
  VALUES (pemployeeid, IFNULL(pbasicsalary, 0), IFNULL(pssfno, ''), IFNULL(paccountno, ''), IFNULL(pbankid, 0), IFNULL(pbranchid, 0))
  ON DUPLICATE KEY UPDATE ssfno = IFNULL(pssfno, ''), accountno = IFNULL(paccountno, ''), bankid = IFNULL(pbankid, 0), branchid = IFNULL(pbranchid, 0);
END$$
DELIMITER ;
