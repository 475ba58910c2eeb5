DELIMITER //
-- Marketing, New Client > Edit Contact: the client's contact person changed.
CREATE PROCEDURE editclientcontactpersonMarketing(IN pcontactpersonid INT, IN pcontactname VARCHAR(200), IN pcontactposition VARCHAR(100), IN pclientid INT,
  IN pcontactNumber VARCHAR(100), IN pShowOnDoc TINYINT(1))
BEGIN
  UPDATE clientcontactpersons SET contactname = IFNULL(pcontactname, ''), contactposition = IFNULL(pcontactposition, ''), contactNumber = IFNULL(pcontactNumber, ''),
    ShowOnDoc = IFNULL(pShowOnDoc, 0)
  WHERE contactpersonid = pcontactpersonid;
END //
DELIMITER ;
