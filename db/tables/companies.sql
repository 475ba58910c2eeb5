CREATE TABLE companies (
  companyId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  companyname VARCHAR(200) NOT NULL DEFAULT '',
  companydatabase VARCHAR(100) NOT NULL DEFAULT ''
);
-- Change Company lists these; the loaded database is the one company there is.
INSERT INTO companies (companyname, companydatabase) VALUES ('Freight Office', DATABASE());
