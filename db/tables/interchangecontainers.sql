CREATE TABLE interchangecontainers (
  transContainerID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  InterChangeWaybillId INT NOT NULL DEFAULT 0,
  ContainerID INT NOT NULL DEFAULT 0
);
