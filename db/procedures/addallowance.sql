DELIMITER //
CREATE PROCEDURE addallowance(IN pallowancename VARCHAR(100), IN ptaxable TINYINT, IN ptaxPercent DECIMAL(8,4))
BEGIN
  INSERT INTO payrollallowances (allowancename, taxable, TaxPercent) VALUES (pallowancename, ptaxable, ptaxPercent);
END
 //
DELIMITER ;
