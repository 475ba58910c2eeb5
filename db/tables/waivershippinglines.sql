CREATE TABLE waivershippinglines (
  waivershippinglineid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shippinglinename VARCHAR(150) NOT NULL
);
