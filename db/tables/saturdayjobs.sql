-- The BLs (houses) set for a Saturday job on the Shipment Monitoring screen's examination stage, with the Saturday.
CREATE TABLE saturdayjobs (
  norrarixid INT NOT NULL PRIMARY KEY,
  SaturdayDate DATE NOT NULL,
  stamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
