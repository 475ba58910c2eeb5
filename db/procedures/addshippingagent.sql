DELIMITER //
CREATE PROCEDURE addshippingagent(IN pname VARCHAR(150), IN paddress VARCHAR(255), IN pcity VARCHAR(100), IN pemail VARCHAR(150), IN pphone VARCHAR(100), IN pfax VARCHAR(100), IN piatacode VARCHAR(20), IN pcountry VARCHAR(100))
BEGIN
  INSERT INTO shippingagents (shippingagentname, shippingagentaddress, shippingagentcity, shippingagentemail, shippingagentphone, shippingagentfax, iatacode, shippingagentcountry)
  VALUES (pname, paddress, pcity, pemail, pphone, pfax, piatacode, pcountry);
END //
DELIMITER ;
