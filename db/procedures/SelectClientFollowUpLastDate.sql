DELIMITER //
CREATE PROCEDURE SelectClientFollowUpLastDate(IN pClientID INT)
BEGIN
  SELECT contactDate ContactDate, NextContactDate FROM clientfollowups
  WHERE clientid = pClientID AND contactDate IS NOT NULL AND NextContactDate IS NOT NULL
  ORDER BY contactDate DESC, followupid DESC LIMIT 1;
END //
DELIMITER ;
