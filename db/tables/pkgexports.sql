-- Packages taken out of the warehouse for re-export (UIReExport): each export takes its quantity off the package's
-- quantity left (packages.PkgQtyLeft).
CREATE TABLE pkgexports (
  exportid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  packageid INT NOT NULL DEFAULT 0,
  quantity INT NOT NULL DEFAULT 0,
  declarationnumber VARCHAR(100) NOT NULL DEFAULT '',
  declarationdate DATE NULL,
  destination VARCHAR(150) NOT NULL DEFAULT '',
  userid INT NOT NULL DEFAULT 0,
  stamp DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
