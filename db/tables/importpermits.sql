-- The permits of an agency (M.D.A.) applied for on a house (Shipping Activities, MDAs docs / permits; shipment monitoring):
-- which permit, when applied, its status and, once approved, its date and number.
CREATE TABLE importpermits (
  ImportPermitID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  NorrarixID INT NOT NULL DEFAULT 0,
  PermitID INT NOT NULL DEFAULT 0,
  DateApplied DATETIME NULL,
  PermitDate DATETIME NULL,
  permitNumber VARCHAR(100) NOT NULL DEFAULT '',
  PermitStatus VARCHAR(50) NOT NULL DEFAULT '',
  permitDescription VARCHAR(500) NOT NULL DEFAULT '',
  PermitRemarks VARCHAR(500) NOT NULL DEFAULT '',
  UserID INT NOT NULL DEFAULT 0
);
