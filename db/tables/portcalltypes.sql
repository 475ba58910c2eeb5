CREATE TABLE portcalltypes (
  PortCallTypeID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  PortCallType VARCHAR(150) NOT NULL
);
-- No screen adds a call type; the port call screen takes its calls for bulk vessels (its Select BL lists the
-- BULK/ VESSEL jobs), so that is the type it offers.
INSERT INTO portcalltypes (PortCallType) VALUES ('BULK/ VESSEL');
