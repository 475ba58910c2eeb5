DELIMITER //
CREATE PROCEDURE addbasicsalary(IN pemployeeid INT, IN pbasicsalary DECIMAL(16,2), IN pssfno VARCHAR(50), IN paccountno VARCHAR(50), IN pbankid INT, IN pbranchid INT, IN pincometax TINYINT(1), IN pactive TINYINT(1), IN pTIN VARCHAR(50), IN pbankpay TINYINT(1), IN pPaygradeID INT)
BEGIN
  INSERT INTO payrollbasicsalary (employeeid, basicsalary, ssfno, accountno, bankid, branchid, incometax, active, TIN, bankpay, PaygradeID)
  VALUES (pemployeeid, pbasicsalary, IFNULL(pssfno, ''), IFNULL(paccountno, ''), pbankid, pbranchid, pincometax, pactive, IFNULL(pTIN, ''), pbankpay, pPaygradeID);
END //
DELIMITER ;
