-- The export container statuses offered on the Shipping Activities terminal page: each status typed in an update is kept
-- (AddContainerExportTrackingStatus).
CREATE TABLE trackingexportcontainerstatus (
  StatusID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ContainerStatus VARCHAR(50) NOT NULL,
  UNIQUE KEY (ContainerStatus)
);
