CREATE TABLE pettycashexpensesdescriptions (
  expensesdescriptionId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  expensesdescription VARCHAR(255) NOT NULL,
  customeraccount CHAR(1) NOT NULL DEFAULT 'n'
);
