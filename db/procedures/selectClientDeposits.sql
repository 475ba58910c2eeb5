DELIMITER //
CREATE PROCEDURE selectClientDeposits(IN pClientid INT, IN pAccountName VARCHAR(200))
BEGIN
  SELECT IFNULL(SUM(credit), 0) balance FROM clientcredits WHERE clientid = pClientid;
END //
DELIMITER ;
