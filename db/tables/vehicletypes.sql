CREATE TABLE vehicletypes (
  vehicletypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  vehicletype VARCHAR(100) NOT NULL
);
