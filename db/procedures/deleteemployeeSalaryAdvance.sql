DELIMITER $$
-- Cancels a salary advance and takes back what it wrote to the books (ADV-<id>).
CREATE PROCEDURE deleteemployeeSalaryAdvance(IN pemployeeid INT, IN ptransid INT, IN pSalaryAdvanceid INT, IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pDrAccountID INT, IN pDrAccountItemID INT, IN pDrAccountType VARCHAR(50), IN pAccountName VARCHAR(150), IN pSalaryAdvanceDate DATE, IN pCancelAmount DECIMAL(16,2), IN pUserID INT)
BEGIN
  CALL unpostTransactions(CONCAT('ADV-', pSalaryAdvanceid));
  DELETE FROM payroll_salaryadvances WHERE SalaryAdvanceid = pSalaryAdvanceid;
END$$
DELIMITER ;
