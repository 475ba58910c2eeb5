-- Customs procedure codes offered on a warehouse declaration item (UIExWarehousing, UIReExport). No screen adds them:
-- the codes for goods leaving a customs warehouse for home use and for re-export.
CREATE TABLE declarationcpcs (
  CPCCodeID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CPCCode VARCHAR(20) NOT NULL
);
INSERT INTO declarationcpcs (CPCCode) VALUES ('4071000'), ('3071000');
