DELIMITER $$
CREATE PROCEDURE editbasicsalaryNew(IN pemployeeid INT, IN pbasicsalary DECIMAL(16,2), IN pssfno VARCHAR(50), IN paccountno VARCHAR(50), IN pbankid INT, IN pbranchid INT, IN pincometax TINYINT(1), IN pactive TINYINT(1), IN pTIN VARCHAR(50), IN pbankpay TINYINT(1), IN pPaygradeID INT, IN pTierNo VARCHAR(50), IN pPayrollComments VARCHAR(500), IN pDailyRate DECIMAL(16,2), IN pHourlyRate DECIMAL(16,2))
BEGIN
  UPDATE payrollbasicsalary SET basicsalary = IFNULL(pbasicsalary, 0), ssfno = IFNULL(pssfno, ''), accountno = IFNULL(paccountno, ''), bankid = IFNULL(pbankid, 0),
    branchid = IFNULL(pbranchid, 0), incometax = IFNULL(pincometax, 1), active = IFNULL(pactive, 1), TIN = IFNULL(pTIN, ''), bankpay = IFNULL(pbankpay, 1), PaygradeID = IFNULL(pPaygradeID, 0),
    TierNo = IFNULL(pTierNo, ''), PayrollComments = IFNULL(pPayrollComments, ''), DailyRate = IFNULL(pDailyRate, 0), HourlyRate = IFNULL(pHourlyRate, 0)
  WHERE employeeid = pemployeeid;
END$$
DELIMITER ;
