CREATE TABLE portcallstatus (
  PortCallStatusID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PortCallStatus VARCHAR(150) NOT NULL
);
-- No screen adds a call status; the port call screen's own stages: a call is expected (the status it gives the
-- call's master), arrives, berths and departs (its dates of arrival, berthing and departure).
INSERT INTO portcallstatus (PortCallStatus) VALUES ('EXPECTED'), ('ARRIVED'), ('BERTHED'), ('DEPARTED');
