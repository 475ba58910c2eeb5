DELIMITER //
CREATE PROCEDURE selectpriorities()
BEGIN
  SELECT priorityid, priorityname FROM priorities ORDER BY priorityid;
END //
DELIMITER ;
