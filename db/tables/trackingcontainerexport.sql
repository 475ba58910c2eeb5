-- Shipping Activities: the updates of an export container, one row an update (the history its page lists). Stage tells the
-- page that made it: PENDING (outside the terminal: quotation sent, transport to terminal), TERMINAL (gate opened, charges
-- paid, evacuated to shipside) or SHIPSIDE (loaded, charges, OBL, invoice, vessel departure). A container is at the
-- terminal once an update sent it there (TransportToTerminal), at shipside once one evacuated it, shipped once one saw
-- its vessel depart.
CREATE TABLE trackingcontainerexport (
  TrackingID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ContainerID INT NOT NULL DEFAULT 0,
  NorrarixID INT NOT NULL DEFAULT 0,
  Stage VARCHAR(20) NOT NULL DEFAULT 'PENDING',
  containerStatus VARCHAR(50) NOT NULL DEFAULT '',
  ContainerRemarks VARCHAR(500) NOT NULL DEFAULT '',
  DateUpdated DATETIME NULL,
  ContainerTrackingUserID INT NOT NULL DEFAULT 0,
  QuotationSent TINYINT(1) NOT NULL DEFAULT 0,
  TransportToTerminal TINYINT(1) NOT NULL DEFAULT 0,
  CustomRelease TINYINT(1) NOT NULL DEFAULT 0,
  GateOpened TINYINT(1) NOT NULL DEFAULT 0,
  DateGateOpened DATETIME NULL,
  TerminalChargesPaid TINYINT(1) NOT NULL DEFAULT 0,
  EvacuatedToShipside TINYINT(1) NOT NULL DEFAULT 0,
  EvacuationDate DATETIME NULL,
  Loaded TINYINT(1) NOT NULL DEFAULT 0,
  InvoiceRaised TINYINT(1) NOT NULL DEFAULT 0,
  ShippingLineChargesPaid TINYINT(1) NOT NULL DEFAULT 0,
  OBLGenerated TINYINT(1) NOT NULL DEFAULT 0,
  VesselDeparture TINYINT(1) NOT NULL DEFAULT 0,
  VesselDepartureDate DATETIME NULL,
  ReadyForBilling TINYINT(1) NOT NULL DEFAULT 0,
  KEY (ContainerID)
);
