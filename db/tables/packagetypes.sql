CREATE TABLE packagetypes (
  packagetypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  packagetypename VARCHAR(100) NOT NULL
);
