DELIMITER //
CREATE PROCEDURE editclientcontactperson(IN pcontactpersonid INT, IN pcontactname VARCHAR(200), IN pcontactposition VARCHAR(100), IN pclientid INT, IN pcontactNumber VARCHAR(100), IN pShowOnDoc TINYINT)
BEGIN
  UPDATE clientcontactpersons SET contactname = pcontactname, contactposition = pcontactposition, clientid = pclientid, contactNumber = pcontactNumber, ShowOnDoc = pShowOnDoc WHERE contactpersonid = pcontactpersonid;
END
 //
DELIMITER ;
