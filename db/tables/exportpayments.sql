-- Payments made on an export container at the terminal (Shipping Activities, terminal page: the payment named and its amount,
-- in the default freight currency). No account is named on that page, so they stay a record of the container.
CREATE TABLE exportpayments (
  PayID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ContainerID INT NOT NULL DEFAULT 0,
  NorrarixID INT NOT NULL DEFAULT 0,
  Payment VARCHAR(150) NOT NULL DEFAULT '',
  Amount DECIMAL(16,2) NOT NULL DEFAULT 0,
  CurrencyID INT NOT NULL DEFAULT 0,
  UserID INT NOT NULL DEFAULT 0,
  DatePaid DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
