-- A free hand (consolidation) shipment's tracking, one row a house (trackingconsolidation: addFreeHandShipment,
-- editFreeHandShipment, selecttrackingconsolidation, and BL Billing Status's charges paid): documents received, manifest
-- sent, internal DO release, the admin charges paid and when, the consolidation status, freight and handling charges.
CREATE TABLE trackingconsolidation (
  NorrarixID INT NOT NULL PRIMARY KEY,
  EmployeeID INT NOT NULL DEFAULT 0,
  DocsReceived TINYINT(1) NOT NULL DEFAULT 0,
  DateDocsReceived DATETIME NOT NULL DEFAULT '2001-01-01',
  ManifestSent TINYINT(1) NOT NULL DEFAULT 0,
  DateManifestSent DATETIME NOT NULL DEFAULT '2001-01-01',
  InternalDORelease TINYINT(1) NOT NULL DEFAULT 0,
  InternalDOReleaseDate DATETIME NOT NULL DEFAULT '2001-01-01',
  AdminChargesPaid TINYINT(1) NOT NULL DEFAULT 0,
  DateChargesPaid DATETIME NOT NULL DEFAULT '2001-01-01',
  ETA DATETIME NULL,
  ShippingRemarks VARCHAR(500) NOT NULL DEFAULT '',
  ClearingByCompany TINYINT(1) NOT NULL DEFAULT 0,
  QuotationSent TINYINT(1) NOT NULL DEFAULT 0,
  ReadyForBilling TINYINT(1) NOT NULL DEFAULT 0,
  ConsoStatus VARCHAR(100) NOT NULL DEFAULT '',
  FreightAmount DECIMAL(16,2) NOT NULL DEFAULT 0,
  HandlingCharges DECIMAL(16,2) NOT NULL DEFAULT 0,
  CurrencyID INT NOT NULL DEFAULT 0,
  UserID INT NOT NULL DEFAULT 0,
  DateUpdated DATETIME NULL
);
