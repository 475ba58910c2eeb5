DELIMITER //
CREATE PROCEDURE addpositionclassification(IN ppositionclassificationname VARCHAR(150))
BEGIN
  INSERT INTO employeepositionclassifications (positionclassificationname) VALUES (ppositionclassificationname);
END
 //
DELIMITER ;
