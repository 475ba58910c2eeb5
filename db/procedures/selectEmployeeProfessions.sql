DELIMITER $$
CREATE PROCEDURE selectEmployeeProfessions(IN pemployeeid INT)
BEGIN
  SELECT QualificationID, employeeid, Institution, IFNULL(QualificationDate, DATE '0001-01-01') QualificationDate, Qualification, QualificationPIN
  FROM employeeprofessions WHERE employeeid = pemployeeid ORDER BY QualificationID;
END$$
DELIMITER ;
