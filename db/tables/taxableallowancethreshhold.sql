CREATE TABLE taxableallowancethreshhold (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  taxableallowancethreshhold DECIMAL(16,2) NOT NULL DEFAULT 0
);
