DELIMITER //
CREATE PROCEDURE editemployeeallowance(IN pemployeeid INT, IN pallowanceid INT, IN pallowanceamount DECIMAL(16,2), IN pallowancestatus VARCHAR(20), IN pRecurrent TINYINT(1))
BEGIN
  UPDATE payrollemployeeallowances SET allowanceamount = pallowanceamount, allowancestatus = IFNULL(pallowancestatus, 'ACTIVE'), recurrent = pRecurrent
  WHERE employeeid = pemployeeid AND allowanceid = pallowanceid;
END //
DELIMITER ;
