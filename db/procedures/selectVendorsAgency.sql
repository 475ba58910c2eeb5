DELIMITER //
CREATE PROCEDURE selectVendorsAgency()
BEGIN
  SELECT shippingagentid, shippingagentname, shippingagentaddress, shippingagentcity, shippingagentemail, shippingagentphone, shippingagentfax,
    iatacode, shippingagentcountry,
    shippingagentid vendorid, shippingagentname vendorname, shippingagentaddress vendoraddress, shippingagentcity vendorcity,
    shippingagentemail vendoremail, shippingagentphone vendorphone, shippingagentfax vendorfax, iatacode description, shippingagentcountry vendorcountry
  FROM shippingagents ORDER BY shippingagentname;
END //
DELIMITER ;
