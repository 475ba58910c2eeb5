DELIMITER $$
CREATE PROCEDURE addemployeeclaim(IN pemployeeid INT, IN pclaimamount DECIMAL(16,2), IN pclaimdate DATE, IN puserid INT, IN pnotes VARCHAR(500), IN ppaymode VARCHAR(50), IN pbankid INT, IN pchequenumber VARCHAR(50))
BEGIN
  INSERT INTO payroll_claims (employeeid, claimamount, claimdate, userid, notes, paymode, bankid, chequenumber)
  VALUES (pemployeeid, IFNULL(pclaimamount, 0), pclaimdate, IFNULL(puserid, 0), IFNULL(pnotes, ''), IFNULL(ppaymode, ''), IFNULL(pbankid, 0), IFNULL(pchequenumber, ''));
END$$
DELIMITER ;
