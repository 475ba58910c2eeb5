DELIMITER $$
CREATE PROCEDURE addHoliday(IN pname VARCHAR(150), IN pMonth INT, IN pDay INT)
BEGIN
  INSERT INTO publicholidays (HolidayName, HolidayMonth, HolidayDay) VALUES (pname, pMonth, pDay);
END$$
DELIMITER ;
