CREATE TABLE employeeleaveentitlement (
  EmployeeLeaveEntitlementID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  StartDuration DECIMAL(6,2) NOT NULL DEFAULT 0,
  EndDuration DECIMAL(6,2) NOT NULL DEFAULT 0,
  PositionClassificationID INT NOT NULL,
  NoOfDays INT NOT NULL DEFAULT 0,
  LeaveType VARCHAR(50) NOT NULL DEFAULT ''
);
