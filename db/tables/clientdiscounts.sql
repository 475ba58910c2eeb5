-- Discounts given on client invoices (Discount screen): each lowers its invoice's amount due (clientinvoices.discountamount)
-- and reaches the books as 'DISC-<clientdiscountid>'.
CREATE TABLE clientdiscounts (
  clientdiscountid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  invoiceid INT NOT NULL DEFAULT 0,
  clientid INT NOT NULL DEFAULT 0,
  discountamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  discountdatepaid DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  discountaccount VARCHAR(200) NOT NULL DEFAULT '',
  CurrencyId INT NOT NULL DEFAULT 0,
  DrAccountID INT NOT NULL DEFAULT 0,
  DrAccountItemID INT NOT NULL DEFAULT 0,
  CrAccountID INT NOT NULL DEFAULT 0,
  CrAccountItemID INT NOT NULL DEFAULT 0,
  userid INT NOT NULL DEFAULT 0
);
