DELIMITER $$
CREATE PROCEDURE editAllEmployeeallowanceStatus(IN pallowanceid INT, IN pallowancestatus VARCHAR(20))
BEGIN
  UPDATE payrollemployeeallowances SET allowancestatus = pallowancestatus WHERE allowanceid = pallowanceid;
END$$
DELIMITER ;
