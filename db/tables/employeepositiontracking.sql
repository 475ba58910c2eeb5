CREATE TABLE employeepositiontracking (
  PositionTrackId INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  EmployeeId INT NOT NULL DEFAULT 0,
  StaffTypeId INT NOT NULL DEFAULT 0,
  EmployeePosition VARCHAR(150) NOT NULL DEFAULT '',
  PositionStartDate DATE NULL,
  PositionEndDate DATE NULL,
  ClassificationId INT NOT NULL DEFAULT 0,
  StaffId VARCHAR(50) NOT NULL DEFAULT ''
);
