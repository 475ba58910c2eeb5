DELIMITER //
CREATE PROCEDURE editbasicsalary(IN pemployeeid INT, IN pbasicsalary DECIMAL(16,2), IN pssfno VARCHAR(50), IN paccountno VARCHAR(50), IN pbankid INT, IN pbranchid INT, IN pincometax TINYINT(1), IN pactive TINYINT(1), IN pTIN VARCHAR(50), IN pbankpay TINYINT(1), IN pPaygradeID INT, IN pTierNo VARCHAR(50), IN pPayrollComments VARCHAR(500))
BEGIN
  UPDATE payrollbasicsalary SET basicsalary = pbasicsalary, ssfno = IFNULL(pssfno, ''), accountno = IFNULL(paccountno, ''), bankid = pbankid,
    branchid = pbranchid, incometax = pincometax, active = pactive, TIN = IFNULL(pTIN, ''), bankpay = pbankpay, PaygradeID = pPaygradeID,
    TierNo = IFNULL(pTierNo, ''), PayrollComments = IFNULL(pPayrollComments, '')
  WHERE employeeid = pemployeeid;
END //
DELIMITER ;
