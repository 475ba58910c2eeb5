DELIMITER //
CREATE PROCEDURE editclientcredit(IN phouseid INT, IN pcredit DECIMAL(16,2), IN pCurrencyId INT)
BEGIN
  UPDATE clientcredits SET credit = 0 WHERE houseid = phouseid;
  UPDATE clientcredits SET credit = pcredit WHERE houseid = phouseid ORDER BY clientcreditid DESC LIMIT 1;
END //
DELIMITER ;
