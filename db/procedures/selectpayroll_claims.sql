DELIMITER $$
CREATE PROCEDURE selectpayroll_claims(IN pemployeeid INT)
BEGIN
  SELECT c.claimid, c.employeeid, e.employeename, c.claimamount, IFNULL(c.claimdate, DATE '0001-01-01') claimdate, c.userid, IFNULL(u.username, '') username, c.notes, c.paymode
  FROM payroll_claims c INNER JOIN employees e ON e.employeeid = c.employeeid LEFT JOIN users u ON u.userid = c.userid
  WHERE c.employeeid = pemployeeid ORDER BY c.claimdate DESC;
END$$
DELIMITER ;
