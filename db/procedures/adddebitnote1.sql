DELIMITER //
CREATE PROCEDURE adddebitnote1(IN pdebitnotedate DATE, IN pamount DECIMAL(16,2), IN puserid INT, IN pclientid INT, OUT pdebitnoteid INT)
BEGIN
  INSERT INTO debitnotes (debitnotedate, debitnoteamount, userid, clientid) VALUES (pdebitnotedate, pamount, puserid, pclientid);
  SET pdebitnoteid = LAST_INSERT_ID();
END //
DELIMITER ;
