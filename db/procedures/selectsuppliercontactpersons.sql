DELIMITER //
CREATE PROCEDURE selectsuppliercontactpersons(IN psupplierID INT)
BEGIN
  SELECT contactpersonid, contactname, contactposition, contactNumber, shippingagentid clientid FROM contactpersons WHERE shippingagentid = psupplierID ORDER BY contactname;
END
 //
DELIMITER ;
