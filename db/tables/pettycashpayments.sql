CREATE TABLE pettycashpayments (
  pettycashpaymentsid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  pettycashamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  pettycashpayday DATE NOT NULL,
  pettycashpaystamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  paymode VARCHAR(50) NOT NULL DEFAULT '',
  reference VARCHAR(100) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0
);
