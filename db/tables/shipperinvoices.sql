-- Invoices to a BL's shipper (the master's loading forwarder, oceanmasters.ForwardingAgentId). addshipperinvoice opens
-- one for the master and shipper; its lines are in shipperinvoicedetails; payments add to totalamountpaid.
-- supplementary stays NULL for the first invoice of a master and shipper, 1 for a supplementary one.
CREATE TABLE shipperinvoices (
  shipperinvoiceid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  oceanmasterid INT NOT NULL DEFAULT 0,
  shipperid INT NOT NULL DEFAULT 0,
  invoicenumber VARCHAR(50) NOT NULL DEFAULT '',
  invoicedate DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  invoiceamount DECIMAL(16,2) NOT NULL DEFAULT 0,
  totaltax DECIMAL(16,2) NOT NULL DEFAULT 0,
  totalamountpaid DECIMAL(16,2) NOT NULL DEFAULT 0,
  invoicenotes VARCHAR(500) NOT NULL DEFAULT '',
  supplementary TINYINT(1) NULL,
  CurrencyId INT NOT NULL DEFAULT 0,
  CurrencyRate DECIMAL(16,6) NOT NULL DEFAULT 1,
  userid INT NOT NULL DEFAULT 0
);
