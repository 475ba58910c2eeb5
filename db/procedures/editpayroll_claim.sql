DELIMITER $$
CREATE PROCEDURE editpayroll_claim(IN pclaimid INT, IN pemployeeid INT, IN pclaimamount DECIMAL(16,2), IN pclaimdate DATE, IN pdatepaid DATE, IN puser INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50), IN pdeductionid INT)
BEGIN
  UPDATE payroll_claims SET employeeid = pemployeeid, claimamount = IFNULL(pclaimamount, 0), claimdate = pclaimdate, datepaid = pdatepaid, userid = IFNULL(puser, 0),
    notes = IFNULL(pnotes, ''), paymode = IFNULL(ppaymode, ''), bankid = IFNULL(pbankid, 0), chequenumber = IFNULL(pchequenumber, ''), deductionid = IFNULL(pdeductionid, 0)
  WHERE claimid = pclaimid;
END$$
DELIMITER ;
