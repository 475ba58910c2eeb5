DELIMITER //
CREATE PROCEDURE addemployeeallowances(IN pemployeeid INT, IN pallowanceid INT, IN pallowanceamount DECIMAL(16,2), IN pallowancestatus VARCHAR(20), IN pRecurrent TINYINT(1))
BEGIN
  INSERT INTO payrollemployeeallowances (employeeid, allowanceid, allowanceamount, allowancestatus, recurrent)
  VALUES (pemployeeid, pallowanceid, pallowanceamount, IFNULL(pallowancestatus, 'ACTIVE'), pRecurrent);
END //
DELIMITER ;
