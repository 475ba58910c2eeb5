CREATE TABLE fixedassettypes (
  assettypeid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  assettypename VARCHAR(150) NOT NULL,
  DepreciationRate DECIMAL(8,4) NOT NULL DEFAULT 0
);
