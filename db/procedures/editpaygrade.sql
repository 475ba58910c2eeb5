DELIMITER //
CREATE PROCEDURE editpaygrade(IN ppaygradeID INT, IN ppaygradesalary DECIMAL(16,2), IN pPayGrade VARCHAR(100))
BEGIN
  UPDATE employeepaygrades SET PayGrade = pPayGrade, paygradesalary = ppaygradesalary WHERE paygradeid = ppaygradeID;
END
 //
DELIMITER ;
