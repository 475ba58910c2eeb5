DELIMITER //
CREATE PROCEDURE deleteteammember(IN pteamMemberId INT)
BEGIN
  DELETE FROM teammembers WHERE teammemberid = pteamMemberId;
END //
DELIMITER ;
