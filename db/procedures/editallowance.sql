DELIMITER //
CREATE PROCEDURE editallowance(IN pallowanceid INT, IN pallowancename VARCHAR(100), IN ptaxable TINYINT, IN ptaxPercent DECIMAL(8,4))
BEGIN
  UPDATE payrollallowances SET allowancename = pallowancename, taxable = ptaxable, TaxPercent = ptaxPercent WHERE allowanceid = pallowanceid;
END
 //
DELIMITER ;
