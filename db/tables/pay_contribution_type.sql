CREATE TABLE pay_contribution_type (
  Contribution_Type_ID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Contribution_Type_Name VARCHAR(100) NOT NULL,
  Contribution_Type_Description VARCHAR(255) NOT NULL DEFAULT '',
  Contribution_Type_Taxable TINYINT(1) NOT NULL DEFAULT 0,
  Contribution_Type_Variation VARCHAR(20) NOT NULL DEFAULT '',
  Contribution_Type_Amount DECIMAL(16,2) NOT NULL DEFAULT 0,
  Contribution_Type_Amount_By_Employer DECIMAL(16,2) NOT NULL DEFAULT 0,
  SSF TINYINT(1) NOT NULL DEFAULT 0,
  DrAccountID INT NOT NULL DEFAULT 0,
  DrAccountItemID INT NOT NULL DEFAULT 0,
  CrAccountID INT NOT NULL DEFAULT 0,
  Cumulative TINYINT(1) NOT NULL DEFAULT 0
);
