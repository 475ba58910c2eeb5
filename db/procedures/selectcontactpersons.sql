DELIMITER //
CREATE PROCEDURE selectcontactpersons(IN pshippingagentid INT)
BEGIN
  SELECT contactpersonid, contactname, contactposition, contactNumber, shippingagentid FROM contactpersons WHERE shippingagentid = pshippingagentid ORDER BY contactname;
END
 //
DELIMITER ;
