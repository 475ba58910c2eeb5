CREATE TABLE shippingagents (
  shippingagentid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shippingagentname VARCHAR(150) NOT NULL,
  shippingagentaddress VARCHAR(255) NOT NULL DEFAULT '',
  shippingagentcity VARCHAR(100) NOT NULL DEFAULT '',
  shippingagentemail VARCHAR(150) NOT NULL DEFAULT '',
  shippingagentphone VARCHAR(100) NOT NULL DEFAULT '',
  shippingagentfax VARCHAR(100) NOT NULL DEFAULT '',
  iatacode VARCHAR(20) NOT NULL DEFAULT '',
  shippingagentcountry VARCHAR(100) NOT NULL DEFAULT ''
);
