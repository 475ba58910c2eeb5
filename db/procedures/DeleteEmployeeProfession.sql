DELIMITER $$
CREATE PROCEDURE DeleteEmployeeProfession(IN pemployeeid INT, IN pQualificationID INT)
BEGIN
  DELETE FROM employeeprofessions WHERE employeeid = pemployeeid AND QualificationID = pQualificationID;
END$$
DELIMITER ;
