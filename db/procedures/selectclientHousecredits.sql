DELIMITER //
CREATE PROCEDURE selectclientHousecredits(IN pClientID INT, IN pHouseId INT)
BEGIN
  SELECT SUM(credit) credit FROM clientcredits WHERE clientid = pClientID AND houseid = pHouseId HAVING SUM(credit) <> 0;
END //
DELIMITER ;
