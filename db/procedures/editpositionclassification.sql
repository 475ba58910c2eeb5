DELIMITER //
CREATE PROCEDURE editpositionclassification(IN ppositionclassificationid INT, IN ppositionclassificationname VARCHAR(150))
BEGIN
  UPDATE employeepositionclassifications SET positionclassificationname = ppositionclassificationname WHERE positionclassificationid = ppositionclassificationid;
END
 //
DELIMITER ;
