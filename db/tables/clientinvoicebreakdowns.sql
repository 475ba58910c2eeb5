-- The breakdown of an invoice's total by charge (Currency / Qty Invoice, Break Down): each row a charge with its share
-- in percent and its amount.
CREATE TABLE clientinvoicebreakdowns (
  BreakDownID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  invoiceid INT NOT NULL DEFAULT 0,
  ChargeID INT NOT NULL DEFAULT 0,
  Percentage DECIMAL(16,4) NOT NULL DEFAULT 0,
  Amount DECIMAL(16,2) NOT NULL DEFAULT 0
);
