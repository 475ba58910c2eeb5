-- The drivers (wh_otherdrivers) carrying a package export (pkgexports), with the quantity each carries.
CREATE TABLE wh_pkgexportdrivers (
  pkgexportdriverid INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  exportid INT NOT NULL DEFAULT 0,
  driverid INT NOT NULL DEFAULT 0,
  drivername VARCHAR(150) NOT NULL DEFAULT '',
  licensenumber VARCHAR(50) NOT NULL DEFAULT '',
  vehiclenumber VARCHAR(50) NOT NULL DEFAULT '',
  quantity INT NOT NULL DEFAULT 0
);
