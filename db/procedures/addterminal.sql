DELIMITER //
CREATE PROCEDURE addterminal(IN pterminal VARCHAR(150), IN pportid INT, IN pterminalCode VARCHAR(20))
BEGIN
  INSERT INTO terminals (terminalname, portid, terminalCode) VALUES (pterminal, pportid, IFNULL(pterminalCode, ''));
END //
DELIMITER ;
