DELIMITER //
CREATE PROCEDURE deleteaccount(IN paccountid INT)
BEGIN
  DELETE FROM accountitems WHERE accountid = paccountid;
  DELETE FROM accounts WHERE accountid = paccountid;
END //
DELIMITER ;
