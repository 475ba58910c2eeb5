DELIMITER //
CREATE PROCEDURE addclientcontactperson(IN pcontactname VARCHAR(200), IN pcontactposition VARCHAR(100), IN pcontactNumber VARCHAR(100), IN pclientid INT, IN pShowOnDoc TINYINT)
BEGIN
  INSERT INTO clientcontactpersons (contactname, contactposition, contactNumber, clientid, ShowOnDoc) VALUES (pcontactname, pcontactposition, pcontactNumber, pclientid, pShowOnDoc);
END
 //
DELIMITER ;
