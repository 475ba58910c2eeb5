CREATE TABLE trackingfcvr (
  norrarixid INT NOT NULL PRIMARY KEY,
  fcvrnumber VARCHAR(100) NOT NULL DEFAULT '',
  dateissued DATE NULL,
  datereceived DATE NULL,
  CCVRRemarks VARCHAR(255) NOT NULL DEFAULT '',
  CustomOfficer VARCHAR(150) NOT NULL DEFAULT '',
  CCVRStatus VARCHAR(50) NOT NULL DEFAULT '',
  Petitioned TINYINT(1) NOT NULL DEFAULT 0,
  PetitionEvidence VARCHAR(255) NOT NULL DEFAULT '',
  PetitionNumber VARCHAR(100) NOT NULL DEFAULT '',
  DatePetitioned DATE NULL,
  DatePetitionResolved DATE NULL,
  DateUpdated DATETIME NULL,
  UserID INT NOT NULL DEFAULT 0
);
