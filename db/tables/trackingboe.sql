CREATE TABLE trackingboe (
  norrarixid INT NOT NULL PRIMARY KEY,
  billofentrynumber VARCHAR(100) NOT NULL DEFAULT '',
  dateendorsed DATETIME NULL,
  datedutypaid DATETIME NULL,
  DateUpdated DATETIME NULL,
  UserID INT NOT NULL DEFAULT 0
);
