DELIMITER //
CREATE PROCEDURE addestimate(IN phouseid INT, IN pclientid INT, IN puserid INT, OUT pestimatenumber VARCHAR(50), OUT pestimateid INT)
BEGIN
  INSERT INTO estimates (houseid, clientid, userid) VALUES (phouseid, pclientid, puserid);
  SET pestimateid = LAST_INSERT_ID();
  SET pestimatenumber = CONCAT('EST', LPAD(pestimateid, 6, '0'));
  UPDATE estimates SET estimatenumber = pestimatenumber WHERE estimateid = pestimateid;
END //
DELIMITER ;
