DELIMITER //
CREATE PROCEDURE deleteemployeeallowance(IN pemployeeid INT, IN pallowanceid INT)
BEGIN
  DELETE FROM payrollemployeeallowances WHERE employeeid = pemployeeid AND allowanceid = pallowanceid;
END //
DELIMITER ;
