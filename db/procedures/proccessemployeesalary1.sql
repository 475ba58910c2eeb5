DELIMITER $$
-- Run when the Process Salaries screen picks a month or lists its staff, before it lists the employees still to be
-- processed (selectEmployeeToProcess) and asks which to process. It readies the month's attendance (the screen's
-- "present"); no attendance is recorded here, so nothing is readied: the days absent start at 0 in the list, and the
-- salaries are processed only by the screen's Process Salaries button (ProcessEmployeeSalary for each one checked,
-- with its loan deduction and salary advance).
CREATE PROCEDURE proccessemployeesalary1(IN pSalaryDate DATE, IN puserid INT)
BEGIN
END$$
DELIMITER ;
