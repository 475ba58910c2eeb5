DELIMITER $$
CREATE PROCEDURE addpayroll_loan(IN pemployeeid INT, IN ploanamount DECIMAL(16,2), IN ploanpaid DECIMAL(16,2), IN ploandate DATE, IN pdatepaid DATE, IN puser INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50))
BEGIN
  INSERT INTO payroll_loans (employeeid, loanamount, loanpaid, loandate, datepaid, user, notes, paymode)
  VALUES (pemployeeid, IFNULL(ploanamount, 0), IFNULL(ploanpaid, 0), ploandate, pdatepaid, IFNULL(puser, 0), IFNULL(pnotes, ''), IFNULL(ppaymode, ''));
END$$
DELIMITER ;
