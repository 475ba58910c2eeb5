CREATE TABLE chargeextradescriptions (
  ExtraDescriptionID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ExtraDescription VARCHAR(255) NOT NULL
);
