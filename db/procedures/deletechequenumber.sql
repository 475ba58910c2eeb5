DELIMITER //
CREATE PROCEDURE deletechequenumber(IN pchequenumberid INT)
BEGIN
  DELETE FROM chequenumbers WHERE chequenumberid = pchequenumberid;
END //
DELIMITER ;
