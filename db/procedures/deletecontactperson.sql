DELIMITER //
CREATE PROCEDURE deletecontactperson(IN pcontactpersonid INT)
BEGIN
  DELETE FROM contactpersons WHERE contactpersonid = pcontactpersonid;
END
 //
DELIMITER ;
