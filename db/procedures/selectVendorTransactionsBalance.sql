DELIMITER //
-- Every vendor with bills and what is still owed to it (its bills less what was paid on them).
CREATE PROCEDURE selectVendorTransactionsBalance()
BEGIN
  SELECT sa.shippingagentid VendorID, sa.shippingagentname Vendorname, sa.shippingagentaddress Address, sa.shippingagentcity City,
    sa.shippingagentemail Email, sa.shippingagentphone Phone, sa.shippingagentcountry Country, SUM(b.billamount - b.billtotalpaid) Balance
  FROM bills b JOIN shippingagents sa ON sa.shippingagentid = b.vendorid
  GROUP BY sa.shippingagentid, sa.shippingagentname, sa.shippingagentaddress, sa.shippingagentcity, sa.shippingagentemail, sa.shippingagentphone, sa.shippingagentcountry
  ORDER BY sa.shippingagentname;
END //
DELIMITER ;
