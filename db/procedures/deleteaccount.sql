DELIMITER //
CREATE PROCEDURE deleteaccount(IN paccountid INT)
BEGIN
  DELETE FROM accounts WHERE accountid = paccountid;
END //
DELIMITER ;
