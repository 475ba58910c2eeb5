DELIMITER $$
CREATE PROCEDURE EditEmployeeChildren(IN pId INT, IN PEmployeeID INT, IN PChildName VARCHAR(150), IN PChildAge DATE, IN PChildGender VARCHAR(20), IN pcreatedby INT)
BEGIN
  IF EXISTS (SELECT 1 FROM EmployeeChildren WHERE Id = pId) THEN
    UPDATE EmployeeChildren SET Employeeid = PEmployeeID, ChildName = IFNULL(PChildName, ''), ChildDOB = PChildAge, ChildGender = IFNULL(PChildGender, '') WHERE Id = pId;
  ELSE
    INSERT INTO EmployeeChildren (Employeeid, ChildName, ChildDOB, ChildGender, createdby) VALUES (PEmployeeID, IFNULL(PChildName, ''), PChildAge, IFNULL(PChildGender, ''), IFNULL(pcreatedby, 0));
  END IF;
END$$
DELIMITER ;
