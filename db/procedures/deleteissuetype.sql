DELIMITER //
CREATE PROCEDURE deleteissuetype(IN pissuetypeid INT)
BEGIN
  DELETE FROM issuetypes WHERE issuetypeid = pissuetypeid;
END //
DELIMITER ;
