-- Refunds of a shipper's credit on a master BL (ShipperRefunds): each takes its amount off shippercredits.
CREATE TABLE shippingagentrefundpayments (
  refundpaymentid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  shippingagentid INT NOT NULL DEFAULT 0,
  masterid INT NOT NULL DEFAULT 0,
  amountpaid DECIMAL(16,2) NOT NULL DEFAULT 0,
  datepaid DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  paymentmode VARCHAR(50) NOT NULL DEFAULT '',
  chequenumber VARCHAR(50) NOT NULL DEFAULT '',
  bankid INT NOT NULL DEFAULT 0,
  userid INT NOT NULL DEFAULT 0
);
