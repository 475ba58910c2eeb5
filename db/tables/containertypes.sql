CREATE TABLE containertypes (
  containertypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  containertypename VARCHAR(100) NOT NULL,
  containertypecode VARCHAR(20) NULL,
  containertype VARCHAR(50) NULL
);
