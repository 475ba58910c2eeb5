DELIMITER //
CREATE PROCEDURE addcontactperson(IN pcontactname VARCHAR(200), IN pcontactposition VARCHAR(100), IN pcontactNumber VARCHAR(100), IN pshippingagentid INT, IN pShowOnDoc TINYINT)
BEGIN
  INSERT INTO contactpersons (contactname, contactposition, contactNumber, shippingagentid, ShowOnDoc) VALUES (pcontactname, pcontactposition, pcontactNumber, pshippingagentid, pShowOnDoc);
END
 //
DELIMITER ;
