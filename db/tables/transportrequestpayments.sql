-- 3rd Party Transport: the transport payment requested on a house BL (one a house), with the third party's share.
CREATE TABLE transportrequestpayments (
  TransportPayID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  norrarixID INT NOT NULL DEFAULT 0,
  PaymentAmount DECIMAL(16,2) NOT NULL DEFAULT 0,
  ChequeNo VARCHAR(50) NOT NULL DEFAULT '',
  DepositDate DATE NULL,
  ThirdPartyPayment DECIMAL(16,2) NOT NULL DEFAULT 0,
  ThirdPartyChequeNo VARCHAR(50) NOT NULL DEFAULT '',
  DatePaid DATE NULL,
  Remarks VARCHAR(500) NOT NULL DEFAULT '',
  Userid INT NOT NULL DEFAULT 0
);
