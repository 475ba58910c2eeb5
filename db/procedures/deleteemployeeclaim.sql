DELIMITER $$
CREATE PROCEDURE deleteemployeeclaim(IN pemployeeid INT, IN ptransid INT, IN pclaimid INT, IN ppaymode VARCHAR(50))
BEGIN
  DELETE FROM payroll_claims WHERE claimid = pclaimid;
END$$
DELIMITER ;
