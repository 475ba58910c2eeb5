DELIMITER //
CREATE PROCEDURE selectclientcontactpersons(IN pclientid INT)
BEGIN
  SELECT contactpersonid, contactname, contactposition, contactNumber, clientid FROM clientcontactpersons WHERE clientid = pclientid ORDER BY contactname;
END //
DELIMITER ;
