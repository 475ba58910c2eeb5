DELIMITER //
-- Marketing, New Client > Add Contact Person: a contact person of the client, offered when a marketing contact is recorded.
CREATE PROCEDURE addclientcontactpersonMarketing(IN pcontactname VARCHAR(200), IN pcontactposition VARCHAR(100), IN pcontactNumber VARCHAR(100),
  IN pclientid INT, IN pShowOnDoc TINYINT(1))
BEGIN
  INSERT INTO clientcontactpersons (clientid, contactname, contactposition, contactNumber, ShowOnDoc)
  VALUES (pclientid, IFNULL(pcontactname, ''), IFNULL(pcontactposition, ''), IFNULL(pcontactNumber, ''), IFNULL(pShowOnDoc, 0));
END //
DELIMITER ;
