DELIMITER //
CREATE PROCEDURE deleteClientFollowUp(IN pFollowId INT)
BEGIN
  DELETE FROM clientfollowups WHERE followupid = pFollowId;
END //
DELIMITER ;
