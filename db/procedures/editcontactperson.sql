DELIMITER //
CREATE PROCEDURE editcontactperson(IN pcontactpersonid INT, IN pcontactname VARCHAR(200), IN pcontactposition VARCHAR(100), IN pshippingagentid INT, IN pcontactNumber VARCHAR(100), IN pShowOnDoc TINYINT)
BEGIN
  UPDATE contactpersons SET contactname = pcontactname, contactposition = pcontactposition, shippingagentid = pshippingagentid, contactNumber = pcontactNumber, ShowOnDoc = pShowOnDoc WHERE contactpersonid = pcontactpersonid;
END
 //
DELIMITER ;
