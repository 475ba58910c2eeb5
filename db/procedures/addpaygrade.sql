DELIMITER //
CREATE PROCEDURE addpaygrade(IN ppaygradesalary DECIMAL(16,2), IN pPayGrade VARCHAR(100))
BEGIN
  INSERT INTO employeepaygrades (PayGrade, paygradesalary) VALUES (pPayGrade, ppaygradesalary);
END
 //
DELIMITER ;
