CREATE TABLE EndDateLeaveDaysCarriedForwardthreshhold (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  EndDateLeaveDaysCarriedForwardthreshhold INT NOT NULL DEFAULT 0
);
