DELIMITER //
CREATE PROCEDURE editincometaxrate(IN pincometaxid INT, IN psalaryupto DECIMAL(14,2), IN pincomepercent DECIMAL(8,4))
BEGIN
  UPDATE payrollincometaxrates SET salaryupto = psalaryupto, incomepercent = pincomepercent WHERE incometaxid = pincometaxid;
END //
DELIMITER ;
