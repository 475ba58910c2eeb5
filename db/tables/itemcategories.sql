CREATE TABLE itemcategories (
  itemcategoryid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  itemcategoryname VARCHAR(100) NOT NULL
);
