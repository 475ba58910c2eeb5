DELIMITER //
CREATE PROCEDURE deletepositionclassification(IN ppositionclassificationid INT)
BEGIN
  DELETE FROM employeepositionclassifications WHERE positionclassificationid = ppositionclassificationid;
END
 //
DELIMITER ;
