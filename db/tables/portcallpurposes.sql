CREATE TABLE portcallpurposes (
  PortCallPurposeID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PortCallPurpose VARCHAR(150) NOT NULL
);
-- No screen adds a purpose of call; the port call screen records what a call discharges (Update Discharge).
INSERT INTO portcallpurposes (PortCallPurpose) VALUES ('DISCHARGE');
