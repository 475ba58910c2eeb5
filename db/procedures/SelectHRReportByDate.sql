DELIMITER $$
-- HR Report by date: the employees on leave (or permission) at any time in the period, as the daily HR report lists
-- them for a day (same rows and columns as SelectEmployeesOnLeave, which fills the same table).
CREATE PROCEDURE SelectHRReportByDate(IN pDatefrom DATE, IN pDateTo DATE)
BEGIN
  CALL SelectEmployeesOnLeave(pDatefrom, pDateTo);
END$$
DELIMITER ;
