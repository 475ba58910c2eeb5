DELIMITER $$
CREATE PROCEDURE addEmployeeAcademics(IN pEmployeeid INT, IN pExamBody VARCHAR(200), IN pExamdate DATE, IN pExamtitle VARCHAR(200), IN pFromDate DATE, IN pExamResult VARCHAR(100), IN pExamID INT)
BEGIN
  IF IFNULL(pExamID, 0) > 0 AND EXISTS (SELECT 1 FROM employeeacademics WHERE ExamID = pExamID) THEN
    UPDATE employeeacademics SET ExamBody = IFNULL(pExamBody, ''), Examdate = pExamdate, Examtitle = IFNULL(pExamtitle, ''), FromDate = pFromDate, ExamResult = IFNULL(pExamResult, '')
    WHERE ExamID = pExamID;
  ELSE
    INSERT INTO employeeacademics (AcademicEmployeeID, ExamBody, Examdate, Examtitle, FromDate, ExamResult)
    VALUES (pEmployeeid, IFNULL(pExamBody, ''), pExamdate, IFNULL(pExamtitle, ''), pFromDate, IFNULL(pExamResult, ''));
  END IF;
END$$
DELIMITER ;
