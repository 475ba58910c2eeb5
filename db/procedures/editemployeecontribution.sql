DELIMITER //
-- The class sends only the two keys; the row is kept as it is (amounts change by delete and add).
CREATE PROCEDURE editemployeecontribution(IN pemployeeid INT, IN pcontribution_typeid INT)
BEGIN
  SELECT employeeid FROM payrollemployeecontributions WHERE employeeid = pemployeeid AND contributionid = pcontribution_typeid;
END //
DELIMITER ;
