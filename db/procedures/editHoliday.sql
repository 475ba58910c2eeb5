DELIMITER $$
CREATE PROCEDURE editHoliday(IN pMonth INT, IN pName VARCHAR(150), IN pDay INT, IN pHolidayID INT)
BEGIN
  UPDATE publicholidays SET HolidayName = pName, HolidayMonth = pMonth, HolidayDay = pDay WHERE HolidayID = pHolidayID;
END$$
DELIMITER ;
