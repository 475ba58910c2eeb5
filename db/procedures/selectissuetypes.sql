DELIMITER //
CREATE PROCEDURE selectissuetypes()
BEGIN
  SELECT issuetypeid, issuetype FROM issuetypes ORDER BY issuetype;
END //
DELIMITER ;
