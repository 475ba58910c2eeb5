CREATE TABLE payrollsocialsecuritypercent (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  socialsecuritypercent DECIMAL(8,4) NOT NULL DEFAULT 0,
  employerpercent DECIMAL(8,4) NOT NULL DEFAULT 0
);
