DELIMITER $$
CREATE PROCEDURE AddEmployeeChild(IN PEmployeeID INT, IN PChildName VARCHAR(150), IN PChildAge DATE, IN PChildGender VARCHAR(20), IN pcreatedby INT)
BEGIN
  INSERT INTO EmployeeChildren (Employeeid, ChildName, ChildDOB, ChildGender, createdby) VALUES (PEmployeeID, IFNULL(PChildName, ''), PChildAge, IFNULL(PChildGender, ''), IFNULL(pcreatedby, 0));
END$$
DELIMITER ;
