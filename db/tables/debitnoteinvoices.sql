-- The invoices a debit note lists.
CREATE TABLE debitnoteinvoices (
  debitnoteinvoiceid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  debitnoteid INT NOT NULL DEFAULT 0,
  invoiceid INT NOT NULL DEFAULT 0
);
