DELIMITER //
CREATE PROCEDURE addincometaxrate(IN psalaryupto DECIMAL(14,2), IN pincomepercent DECIMAL(8,4))
BEGIN
  INSERT INTO payrollincometaxrates (salaryupto, incomepercent) VALUES (psalaryupto, pincomepercent);
END //
DELIMITER ;
