-- Payments a shipper makes on a shipper invoice (AcceptShiperPayment). PrevDeposit is the part paid from the shipper's
-- credit on the master (shippercredits); amountdue is what was due before the payment.
CREATE TABLE shipperpayments (
  paymentid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  invoiceid INT NOT NULL DEFAULT 0,
  shipperid INT NOT NULL DEFAULT 0,
  amountdue DECIMAL(16,2) NOT NULL DEFAULT 0,
  amountpaid DECIMAL(16,2) NOT NULL DEFAULT 0,
  PrevDeposit DECIMAL(16,2) NOT NULL DEFAULT 0,
  datepaid DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  paymentmode VARCHAR(50) NOT NULL DEFAULT '',
  chequenumber VARCHAR(50) NOT NULL DEFAULT '',
  bank VARCHAR(150) NOT NULL DEFAULT '',
  CashSave VARCHAR(50) NOT NULL DEFAULT '',
  bankid INT NOT NULL DEFAULT 0,
  receiptnumber VARCHAR(50) NOT NULL DEFAULT '',
  notes VARCHAR(500) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0
);
