DELIMITER //
CREATE PROCEDURE editterminal(IN pterminalid INT, IN pterminal VARCHAR(150), IN pportid INT, IN pterminalCode VARCHAR(20))
BEGIN
  UPDATE terminals SET terminalname = pterminal, portid = pportid, terminalCode = IFNULL(pterminalCode, '') WHERE terminalid = pterminalid;
END //
DELIMITER ;
