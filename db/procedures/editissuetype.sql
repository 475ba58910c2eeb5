DELIMITER //
CREATE PROCEDURE editissuetype(IN pissuetypeid INT, IN pname VARCHAR(100))
BEGIN
  UPDATE issuetypes SET issuetype = pname WHERE issuetypeid = pissuetypeid;
END //
DELIMITER ;
