-- The days whose petty cash summary (Daily Floats, Petty Cash Requests) the approver approved (DailySummaryApproval).
CREATE TABLE dailysummaryapprovals (
  summarydate DATE NOT NULL PRIMARY KEY,
  approved TINYINT(1) NOT NULL DEFAULT 0,
  stamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
