DELIMITER //
-- How many petty cash payments were entered on the day (tran): 0 means no petty cash was booked that day.
CREATE PROCEDURE checkPettyCashDay(IN pdate DATE)
BEGIN
  SELECT COUNT(*) tran FROM pettycashtransactions WHERE DATE(expensedate) = pdate;
END //
DELIMITER ;
