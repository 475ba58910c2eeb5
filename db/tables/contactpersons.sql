CREATE TABLE contactpersons (
  contactpersonid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shippingagentid INT NOT NULL DEFAULT 0,
  contactname VARCHAR(200) NOT NULL DEFAULT '',
  contactposition VARCHAR(100) NOT NULL DEFAULT '',
  contactNumber VARCHAR(100) NOT NULL DEFAULT '',
  ShowOnDoc TINYINT(1) NOT NULL DEFAULT 0
);
