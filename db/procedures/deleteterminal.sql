DELIMITER //
CREATE PROCEDURE deleteterminal(IN pterminalid INT)
BEGIN
  DELETE FROM terminals WHERE terminalid = pterminalid;
END //
DELIMITER ;
