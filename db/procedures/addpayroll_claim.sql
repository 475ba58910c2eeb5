DELIMITER $$
CREATE PROCEDURE addpayroll_claim(IN pemployeeid INT, IN pclaimamount DECIMAL(16,2), IN pclaimdate DATE, IN pdatepaid DATE, IN puser INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pdeductionid INT)
BEGIN
  INSERT INTO payroll_claims (employeeid, claimamount, claimdate, datepaid, userid, notes, paymode, deductionid)
  VALUES (pemployeeid, IFNULL(pclaimamount, 0), pclaimdate, pdatepaid, IFNULL(puser, 0), IFNULL(pnotes, ''), IFNULL(ppaymode, ''), IFNULL(pdeductionid, 0));
END$$
DELIMITER ;
