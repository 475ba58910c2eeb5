DELIMITER //
CREATE PROCEDURE deleteclientcontactperson(IN pcontactpersonid INT)
BEGIN
  DELETE FROM clientcontactpersons WHERE contactpersonid = pcontactpersonid;
END
 //
DELIMITER ;
