-- Client deposits: money a client pays ahead on a house BL. Each one adds to the house's credit (clientcredits) and
-- reaches the books as 'CDEP-<creditpaymentid>'.
CREATE TABLE clientcreditpayments (
  creditpaymentid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  clientid INT NOT NULL DEFAULT 0,
  norrarixid INT NOT NULL DEFAULT 0,
  creditamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  creditdatepaid DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  creditpaymode VARCHAR(50) NOT NULL DEFAULT '',
  chequenumber VARCHAR(50) NOT NULL DEFAULT '',
  banktransid INT NOT NULL DEFAULT 0,
  DrAccountID INT NOT NULL DEFAULT 0,
  DrAccountItemID INT NOT NULL DEFAULT 0,
  CrAccountID INT NOT NULL DEFAULT 0,
  CrAccountItemID INT NOT NULL DEFAULT 0,
  CurrencyId INT NOT NULL DEFAULT 0,
  credituserid INT NOT NULL DEFAULT 0
);
