-- Transport payment request (Trucks form): the trucks ticked for a house BL with their trips; InsideTruck 1 for a company
-- truck (logcompanyvehicles), 0 for a third party one (outsidetrucks).
CREATE TABLE transportpaymenttrucks (
  TransportTruckID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  norrarixID INT NOT NULL DEFAULT 0,
  TruckID INT NOT NULL DEFAULT 0,
  InsideTruck TINYINT(1) NOT NULL DEFAULT 0,
  NoOfTrips INT NOT NULL DEFAULT 0
);
