DELIMITER $$
CREATE PROCEDURE selectEmployeeExams(IN pemployeeid INT)
BEGIN
  SELECT ExamID, AcademicEmployeeID, ExamBody, IFNULL(Examdate, DATE '0001-01-01') Examdate, Examtitle, IFNULL(FromDate, DATE '0001-01-01') FromDate, ExamResult
  FROM employeeacademics WHERE AcademicEmployeeID = pemployeeid ORDER BY ExamID;
END$$
DELIMITER ;
