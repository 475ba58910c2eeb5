-- A debit note groups a client's invoices into one document; its amount is their total. The
-- money is the invoices' own, so a note moves none.
CREATE TABLE debitnotes (
  debitnoteid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  debitnotedate DATE NOT NULL,
  debitnoteamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  clientid INT NOT NULL DEFAULT 0,
  userid INT NOT NULL DEFAULT 0,
  stamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
