CREATE TABLE trackingcompliance (
  norrarixid INT NOT NULL PRIMARY KEY,
  complianceofficer VARCHAR(150) NOT NULL DEFAULT '',
  compliancedate DATETIME NULL,
  examinationofficer VARCHAR(150) NOT NULL DEFAULT '',
  deliveryallowed INT NOT NULL DEFAULT 0,
  scan INT NOT NULL DEFAULT 0,
  nodeliveryreason VARCHAR(255) NULL,
  BOEStatus VARCHAR(50) NULL,
  DeliveryOrderRequested TINYINT(1) NOT NULL DEFAULT 0,
  DateDeliveryOrderRequested DATETIME NULL,
  DOIssued TINYINT(1) NOT NULL DEFAULT 0,
  DateDOIssued DATETIME NULL,
  LowRisk TINYINT(1) NOT NULL DEFAULT 0,
  DateUpdated DATETIME NULL,
  EmployeeID INT NOT NULL DEFAULT 0,
  UserID INT NOT NULL DEFAULT 0
);
