DELIMITER //
-- The credit (deposit left) that clients hold on a house BL (clientcredits).
CREATE PROCEDURE selectClientHouseDeposits(IN pHouseID INT)
BEGIN
  SELECT IFNULL(SUM(credit), 0) credit FROM clientcredits WHERE houseid = pHouseID;
END //
DELIMITER ;
