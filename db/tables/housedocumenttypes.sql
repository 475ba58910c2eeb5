CREATE TABLE housedocumenttypes (
  Housedocumenttypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  documentname VARCHAR(150) NOT NULL
);
