DELIMITER //
CREATE PROCEDURE deleteemployeecontribution_type(IN pemployeeid INT, IN pdeductionid INT)
BEGIN
  DELETE FROM payrollemployeecontributions WHERE employeeid = pemployeeid AND contributionid = pdeductionid;
END //
DELIMITER ;
