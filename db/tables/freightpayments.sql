-- Freight money paid and received, one row a payment (PaymentType): RECEIPT a client's payment of a freight invoice
-- (invoiceid), LINE a payment to the shipping line of one freight (freightid), PRINCIPAL a payment to the principals,
-- EXPENSE office spending of freight money, FEE a transfer of admin/commission fees (invoiceid of the fee invoice).
-- Each row goes to transactions as 'FRPAY-<paymentid>' (postTransaction), its cash or bank side and the other (the Freight
-- Liability for receipts, line and principal payments).
CREATE TABLE freightpayments (
  paymentid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  invoiceid INT NOT NULL DEFAULT 0,
  freightid INT NOT NULL DEFAULT 0,
  PaymentType VARCHAR(20) NOT NULL DEFAULT 'RECEIPT',
  amountpaid DECIMAL(16,2) NOT NULL DEFAULT 0,
  amountdue DECIMAL(16,2) NOT NULL DEFAULT 0,
  datepaid DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  paymentmode VARCHAR(50) NOT NULL DEFAULT '',
  chequeNumber VARCHAR(50) NOT NULL DEFAULT '',
  Bank VARCHAR(150) NOT NULL DEFAULT '',
  bankid INT NOT NULL DEFAULT 0,
  CurrencyID INT NOT NULL DEFAULT 0,
  DrAccountID INT NOT NULL DEFAULT 0,
  DrAccountItemID INT NOT NULL DEFAULT 0,
  CrAccountID INT NOT NULL DEFAULT 0,
  CrAccountItemID INT NOT NULL DEFAULT 0,
  AccountName VARCHAR(200) NOT NULL DEFAULT '',
  Description VARCHAR(500) NOT NULL DEFAULT '',
  receiptnumber VARCHAR(50) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0
);
