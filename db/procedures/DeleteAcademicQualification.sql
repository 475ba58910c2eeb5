DELIMITER $$
CREATE PROCEDURE DeleteAcademicQualification(IN pemployeeid INT, IN pExamID INT)
BEGIN
  DELETE FROM employeeacademics WHERE AcademicEmployeeID = pemployeeid AND ExamID = pExamID;
END$$
DELIMITER ;
