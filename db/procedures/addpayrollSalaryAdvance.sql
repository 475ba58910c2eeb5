DELIMITER $$
CREATE PROCEDURE addpayrollSalaryAdvance(IN pemployeeid INT, IN pSalaryAdvanceamount DECIMAL(16,2), IN pSalaryAdvancepaid DECIMAL(16,2), IN pSalaryAdvancedate DATE, IN pdatepaid DATE, IN puser INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50))
BEGIN
  INSERT INTO payroll_salaryadvances (employeeid, SalaryAdvanceamount, SalaryAdvancepaid, SalaryAdvancedate, DateToPay, userid, notes, paymode)
  VALUES (pemployeeid, IFNULL(pSalaryAdvanceamount, 0), IFNULL(pSalaryAdvancepaid, 0), pSalaryAdvancedate, pdatepaid, IFNULL(puser, 0), IFNULL(pnotes, ''), IFNULL(ppaymode, ''));
END$$
DELIMITER ;
