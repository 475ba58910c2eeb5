-- The timing items of a bank's reconciliation (outstanding cheques, deposits in transit...) saved for a period end.
CREATE TABLE reconciliationstatements (
  ReconId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  BankId INT NOT NULL DEFAULT 0,
  Details VARCHAR(255) NOT NULL DEFAULT '',
  Adjustment VARCHAR(20) NOT NULL DEFAULT '',
  Amount DECIMAL(16,2) NOT NULL DEFAULT 0,
  ReconciliationDate DATE NOT NULL,
  CashBookBalance DECIMAL(16,2) NOT NULL DEFAULT 0
);
