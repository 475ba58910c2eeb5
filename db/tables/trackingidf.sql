CREATE TABLE trackingidf (
  norrarixid INT NOT NULL PRIMARY KEY,
  idfnumber VARCHAR(100) NOT NULL DEFAULT '',
  invoicenumber VARCHAR(100) NOT NULL DEFAULT '',
  idfdate DATE NULL,
  idfdatesubmitted DATE NULL,
  IncompleteIDF TINYINT(1) NOT NULL DEFAULT 0,
  IDFRemarks VARCHAR(255) NOT NULL DEFAULT '',
  DateInvoiceSubmitted DATE NULL,
  InvoiceSubmitted TINYINT(1) NOT NULL DEFAULT 0,
  PONumber VARCHAR(100) NOT NULL DEFAULT '',
  DateUpdated DATETIME NULL,
  userid INT NOT NULL DEFAULT 0
);
