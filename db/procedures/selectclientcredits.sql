DELIMITER //
CREATE PROCEDURE selectclientcredits(IN pClientID INT, IN pCurrencyId INT)
BEGIN
  SELECT IFNULL(SUM(credit), 0) credit FROM clientcredits WHERE clientid = pClientID;
END //
DELIMITER ;
