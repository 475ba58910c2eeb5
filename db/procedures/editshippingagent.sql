DELIMITER //
CREATE PROCEDURE editshippingagent(IN pshippingagentid INT, IN pname VARCHAR(150), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN pfax VARCHAR(100), IN piatacode VARCHAR(20), IN pcountry VARCHAR(100))
BEGIN
  UPDATE shippingagents SET shippingagentname = pname, shippingagentaddress = paddress, shippingagentcity = pcity, shippingagentemail = pemail,
    shippingagentphone = pphone, shippingagentfax = pfax, iatacode = piatacode, shippingagentcountry = pcountry
  WHERE shippingagentid = pshippingagentid;
END //
DELIMITER ;
