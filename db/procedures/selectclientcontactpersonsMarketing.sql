DELIMITER //
-- The contact persons of a client offered when recording a marketing contact.
CREATE PROCEDURE selectclientcontactpersonsMarketing(IN pclientid INT)
BEGIN
  SELECT contactpersonid, contactname, contactposition, contactNumber, clientid FROM clientcontactpersons WHERE clientid = pclientid ORDER BY contactname;
END //
DELIMITER ;
