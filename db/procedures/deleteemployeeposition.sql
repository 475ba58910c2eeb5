DELIMITER $$
CREATE PROCEDURE deleteemployeeposition(IN pemployeepositionid INT)
BEGIN
  DELETE FROM employeepositions WHERE employeepositionid = pemployeepositionid;
END$$
DELIMITER ;
