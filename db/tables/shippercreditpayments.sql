-- Deposits a shipper pays ahead on a master BL: each adds to the shipper's credit on the master (shippercredits).
CREATE TABLE shippercreditpayments (
  creditpaymentid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shippingagentid INT NOT NULL DEFAULT 0,
  masterid INT NOT NULL DEFAULT 0,
  creditamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  creditdatepaid DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  creditpaymode VARCHAR(50) NOT NULL DEFAULT '',
  chequenumber VARCHAR(50) NOT NULL DEFAULT '',
  bank VARCHAR(150) NOT NULL DEFAULT '',
  CashSave VARCHAR(50) NOT NULL DEFAULT '',
  bankid INT NOT NULL DEFAULT 0,
  credituserid INT NOT NULL DEFAULT 0
);
